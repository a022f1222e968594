' Stand-in for OpenNETCF.Windows.Forms.SoundPlayer (Pocket PC control library, not served by any
' registry). SoundLocation names a sound of the device; here Play sounds the system beep.

Public Class SoundPlayer
    Public Property SoundLocation As String

    Public Sub Play()
        System.Media.SystemSounds.Beep.Play()
    End Sub
End Class
