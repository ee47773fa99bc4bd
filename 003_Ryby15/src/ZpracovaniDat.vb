''' <summary>
''' Declares the public class ZpracovaniDat, whose body holds no members.
''' </summary>
Public Class ZpracovaniDat

End Class
