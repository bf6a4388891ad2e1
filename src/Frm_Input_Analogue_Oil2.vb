''' <summary>
''' Declares a public class that adds no members, fields or behaviour here.
''' </summary>
Public Class Frm_Input_Analogue_Oil2

End Class
