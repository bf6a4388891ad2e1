''' <summary>
''' Declares the class here without adding any members or behavior.
''' </summary>
Public Class Frm_Calibrate_Maintenance

End Class
