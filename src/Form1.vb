Imports Microsoft.Win32

''' <summary>
''' Startup main form; its controls are declared in Form1.Designer.vb.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Secret number for the current round, set on form load and whenever CmdNeu is clicked.
    ''' </summary>
    Private Zahl As Integer

    Private Sub CmdNeu_Click() Handles MyBase.Load, CmdNeu.Click
        ' Next(11) returns 0 through 10, matching buttons Cmd0 to Cmd10.
        Zahl = New Random().Next(11)
        LblAnV.Text = 0
        LblTest.Text = ""
        LblZahlK.Text = ""
        LblZahlG.Text = ""
        TxtEingabe.Text = ""
    End Sub

    Private Sub Cmd_Click(sender, e) Handles Cmd0.Click, Cmd1.Click, Cmd2.Click, Cmd3.Click, Cmd4.Click, Cmd5.Click, Cmd6.Click, Cmd7.Click, Cmd8.Click, Cmd9.Click, Cmd10.Click
        ' The untyped sender is read late-bound, so any clicked digit button copies its caption
        ' into the input.
        TxtEingabe.Text = sender.Text
    End Sub

    Private Sub CmdRichtig_Click() Handles CmdRichtig.Click
        If Not IsNumeric(TxtEingabe.Text) Then LblTest.Text = "Zahl eingeben!" : Exit Sub
        ' The label text converts to a number, so the attempt count increases by one.
        LblAnV.Text += 1
        LblTest.Text = "Richtig!"
        ' "Richtig!" stays only when neither comparison holds; input 3 against Zahl 7 shows "Zu
        ' klein!" and records 3.
        If TxtEingabe.Text < Zahl Then LblTest.Text = "Zu klein!" : LblZahlK.Text = TxtEingabe.Text
        If TxtEingabe.Text > Zahl Then LblTest.Text = "Zu groß!" : LblZahlG.Text = TxtEingabe.Text
    End Sub

    Private Sub CmdBeende_Click() Handles CmdBeende.Click
        Close()
    End Sub
End Class
