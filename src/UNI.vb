''' <summary>
''' Declares public class UNI, which has no members, fields or behaviour.
''' </summary>
Public Class UNI

End Class
