''' <summary>
''' Declares the public class einstellungen, with no members in this body.
''' </summary>
Public Class einstellungen

End Class
