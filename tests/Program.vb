''' <summary>
''' Starts the program once for all tests, as its own start does: the shipped Config.dat beside it
''' (the stand-in's port and the passwords below), then the main form that My.Application would
''' create.
''' </summary>
Public Module Program
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public Const PwWrite As String = "2222", PwCal As String = "3333", PwBoth As String = "1111"
    Private Started As Boolean

    Public Function Main() As MDI_Main
        Return Global.HGM6500.My.MyProject.Forms.MDI_Main
    End Function

    Public Sub Start()
        If Started Then Return
        Started = True
        Ui.Run(Sub()
                   Ui.AnswerMessages("OK")
                   Main().Show()
               End Sub)
    End Sub
End Module

''' <summary>Steps shared by the tests that talk to the controller stand-in.</summary>
Public Module Steps
    ''' <summary>Reads one stand-in register with the program's ReadWriteData, polling held off.</summary>
    Public Function Reg(ByVal register As UShort) As UShort
        Program.Main().TmrWork.Stop()
        Assert.True(ReadWriteData(ModAddr, 3, register, 1))
        Program.Main().TmrWork.Start()
        Return InData(0)
    End Function

    Public Sub SetReg(ByVal register As UShort, ByVal value As UShort)
        Program.Main().TmrWork.Stop()
        Assert.True(ReadWriteData(ModAddr, 6, register, value))
        Program.Main().TmrWork.Start()
    End Sub

    ''' <summary>Waits until the poll is connected and idle, then opens a page from the tree.</summary>
    Public Sub Open(ByVal node As String)
        Dim m = Program.Main()
        Assert.True(Ui.WaitFor(Function() m.ToolStripStatusLabel2.Text = Info(info_Text.已连接) And Not ComCmd.RConfig))
        m.Tree_Main.SelectedNode = m.Tree_Main.Nodes.Find(node, True)(0)
    End Sub

    ''' <summary>Answers the next password dialog with the given password.</summary>
    Public Sub Enter(ByVal password As String)
        OperatePower = 0
        Ui.Answer("InPW", Sub(f)
                              CType(f, InPW).TextBox1.Text = password
                              CType(f, InPW).OK_Button.PerformClick()
                          End Sub)
    End Sub
End Module
