Public Class PlaySoundTests

    <Fact>
    Public Sub PlaysAnExistingFileAndOnlyReportsAMissingOne()
        Dim wav As String = Path.Combine(Application.StartupPath, "alarm.wav")
        Dim missing As String = Path.Combine(Application.StartupPath, "missing.wav")
        File.WriteAllBytes(wav, New Byte(43) {})
        Dim output As New StringWriter()
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            Dim sound As New PlaySound()
            sound.play(wav)
            sound.play(missing)
        Finally
            System.Console.SetOut(console)
            File.Delete(wav)
        End Try
        Assert.Equal("file " & missing & "is not exists" & Environment.NewLine, output.ToString())
    End Sub
End Class
