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
