''' <summary>
''' Declares an empty public class that has no members or behavior.
''' </summary>
Public Class _Label

End Class
