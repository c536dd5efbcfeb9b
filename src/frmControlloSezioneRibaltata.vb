''' <summary>
''' Declares a public class whose body defines no members, fields or behavior.
''' </summary>
Public Class frmControlloSezioneRibaltata

End Class
