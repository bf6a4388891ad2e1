Imports System.IO

''' <summary>
''' Starts the program once for all tests, as its own start does: Config.dat beside it, then the
''' main form that My.Application would create.
''' </summary>
Public Module Program
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public Const PwWrite As String = "pw-write", PwCal As String = "pw-cal", PwBoth As String = "pw-both"
    Private Started As Boolean

    Public Function Main() As MDI_Main
        Return Global.HGM6500.My.MyProject.Forms.MDI_Main
    End Function

    Public Sub Start()
        If Started Then Return
        Started = True
        File.WriteAllText(Path.Combine(Folder, "Config.dat"),
            """HGM6500"",0,""/dev/ttyUSB0"",#TRUE#,""" & PwWrite & """,""" & PwCal & """,""" & PwBoth & """" & vbCrLf)
        Ui.Run(Sub()
                   Ui.AnswerMessages("OK")
                   Main().Show()
               End Sub)
    End Sub
End Module
