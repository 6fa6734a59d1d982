' Plays a sound file through the winmm PlaySound function when the file exists, and otherwise
' writes a message to the console.
Imports System
Imports System.IO
Imports System.Windows

Public Class PlaySound

    Private Declare Auto Function PlaySound Lib "winmm.dll" (ByVal lpszSoundName As String, ByVal hModule As Int32, ByVal dwFlags As Int32) As Int32

    Private Const SND_FILENAME As Int32 = &H20000
    Private Const SND_ALIAS As Int32 = &H10000
    Private Const SND_SYNC As Int32 = &H0&

    Public Sub play(ByVal fileName As String)
        If System.IO.File.Exists(fileName) Then
            ' SND_SYNC is zero, so passing only SND_FILENAME makes the call block until playback
            ' ends. The return value is ignored.
            PlaySound(fileName, 0, SND_FILENAME)
        Else
            Console.WriteLine("file " & fileName & "is not exists")
        End If

    End Sub

End Class
