Public Class Form1Test
    <Fact>
    Sub Spiel()
        Dim f As New zahlen_raten.Form1, Hinweise = ""
        f.Show()
        f.CmdRichtig.PerformClick()
        For Zahl = 0 To 10
            ' CObj defers the call to run time, because Controls yields plain Control items
            ' without PerformClick.
            CObj(f.GroupBox1.Controls(Zahl)).PerformClick()
            f.CmdRichtig.PerformClick()
            Hinweise &= f.LblTest.Text
        Next
        ' Exactly one of the eleven guesses must hit, with every earlier hint too small and every
        ' later one too large.
        Assert.Matches("^(Zu klein!)*Richtig!(Zu groß!)*$", Hinweise)
        Assert.Equal("11", f.LblAnV.Text)
        f.CmdNeu.PerformClick()
        Assert.Equal("0", f.LblAnV.Text)
        f.CmdBeende.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
