''' <summary>
''' Runs the built program under mono and requires it to still be running after five seconds, then
''' kills it.
''' </summary>
Public Class DémarrageTests

    <Fact>
    Sub le_programme_ouvre_sa_fenêtre_et_reste_ouvert()
        Dim programme = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False on timeout, so an exit or crash within 5000 ms fails the
            ' test.
            Assert.False(programme.WaitForExit(5000))
        Finally
            If Not programme.HasExited Then programme.Kill()
        End Try
    End Sub

End Class
