''' <summary>
''' Declares a public class with no members, so it holds no state or behavior.
''' </summary>
Public Class TFMWiki

End Class
