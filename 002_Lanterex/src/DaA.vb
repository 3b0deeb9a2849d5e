''' <summary>
''' Declares an empty public class with no members, so instances hold no state or behavior.
''' </summary>
Public Class DaA

End Class
