<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        GroupBox1 = New GroupBox
        Cmd0 = New Button
        Cmd1 = New Button
        Cmd9 = New Button
        Cmd8 = New Button
        Cmd7 = New Button
        Cmd6 = New Button
        Cmd5 = New Button
        Cmd4 = New Button
        Cmd3 = New Button
        Cmd2 = New Button
        Cmd10 = New Button
        CmdRichtig = New Button With {.Text = "Richtig?"}
        CmdBeende = New Button With {.Text = "Beenden"}
        LblInfo = New Label With {.Text = "Rate eine Zahl von 0 bis 10!"}
        TxtEingabe = New TextBox
        LblTest = New Label
        LblGross = New Label With {.Text = "Zu groß:"}
        LblKlein = New Label With {.Text = "Zu klein:"}
        LblZahlK = New Label
        LblZahlG = New Label
        CmdNeu = New Button With {.Text = "Neu"}
        LblV = New Label With {.Text = "Versuche:"}
        LblAnV = New Label
        Dim Zahlen = {Cmd0, Cmd1, Cmd2, Cmd3, Cmd4, Cmd5, Cmd6, Cmd7, Cmd8, Cmd9, Cmd10}
        GroupBox1.Controls.AddRange(Zahlen)
        Controls.AddRange({TxtEingabe, CmdRichtig, LblTest, LblKlein, LblZahlK, CmdNeu, LblGross, LblZahlG, CmdBeende, LblV, LblAnV, LblInfo, GroupBox1})
        For i = 0 To 10
            Zahlen(i).Text = i
            Zahlen(i).SetBounds(6 + i * 23, 18, 22, 24)
            Controls(i).SetBounds(12 + (i Mod 3) * 90, 95 + (i \ 3) * 30, 84, 24)
        Next
        LblInfo.SetBounds(12, 9, 260, 20)
        GroupBox1.SetBounds(12, 35, 260, 50)
        Text = "Zahlen raten"
    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Cmd0 As Button
    Friend WithEvents Cmd1 As Button
    Friend WithEvents Cmd9 As Button
    Friend WithEvents Cmd8 As Button
    Friend WithEvents Cmd7 As Button
    Friend WithEvents Cmd6 As Button
    Friend WithEvents Cmd5 As Button
    Friend WithEvents Cmd4 As Button
    Friend WithEvents Cmd3 As Button
    Friend WithEvents Cmd2 As Button
    Friend WithEvents Cmd10 As Button
    Friend WithEvents CmdRichtig As Button
    Friend WithEvents CmdBeende As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents TxtEingabe As TextBox
    Friend WithEvents LblTest As Label
    Friend WithEvents LblGross As Label
    Friend WithEvents LblKlein As Label
    Friend WithEvents LblZahlK As Label
    Friend WithEvents LblZahlG As Label
    Friend WithEvents CmdNeu As Button
    Friend WithEvents LblV As Label
    Friend WithEvents LblAnV As Label
End Class
