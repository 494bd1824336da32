''' <summary>
''' Declares the public class Yatky_Form, which has no members here.
''' </summary>
Public Class Yatky_Form

End Class
