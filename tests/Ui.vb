Imports System.Threading

''' <summary>
''' Runs test steps on one thread that owns every form, as the program's own UI thread does, and
''' answers the modal dialogs and message boxes that the program opens.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of System.Action)
    Private Worker As Thread
    ''' <summary>The texts of the message boxes met.</summary>
    Public Seen As New List(Of String)

    Public Sub Run(ByVal action As System.Action)
        If Worker Is Nothing Then
            Worker = New Thread(Sub()
                                    For Each a In Work.GetConsumingEnumerable()
                                        a()
                                    Next
                                End Sub)
            Worker.IsBackground = True
            Worker.SetApartmentState(ApartmentState.STA)
            Worker.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time runs out.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 10000) As Boolean
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If sw.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Answers the next form of the named type that shows (a dialog, or Mono's MessageBoxForm),
    ''' or every one with repeat.
    ''' </summary>
    Public Sub Answer(ByVal typeName As String, ByVal reply As System.Action(Of Form), Optional ByVal repeat As Boolean = False)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        Dim answered As New List(Of Form)
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = typeName And f.Visible And Not answered.Contains(f) Then
                                       answered.Add(f)
                                       If Not repeat Then t.Stop()
                                       ' Posted, so that it runs inside the dialog's own message loop.
                                       f.BeginInvoke(Sub() reply(f))
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Closes every message box with the button whose text is given.</summary>
    Public Sub AnswerMessages(ByVal button As String)
        Answer("MessageBoxForm", Sub(f)
                                     Seen.Add(AllText(f))
                                     Click(f, button)
                                 End Sub, True)
    End Sub

    ''' <summary>Answers the next file dialog with the path, as a user types it and presses Save or Open.</summary>
    Public Sub ChooseFile(ByVal path As String)
        Answer("DialogForm", Sub(f)
                                 NameBox(f).Text = path
                                 Click(f, "Save")
                                 Click(f, "Open")
                             End Sub)
    End Sub

    Private Function NameBox(ByVal c As Control) As ComboBox
        For Each child As Control In c.Controls
            If child.GetType() Is GetType(ComboBox) AndAlso CType(child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Return CType(child, ComboBox)
            Dim found = NameBox(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Function AllText(ByVal c As Control) As String
        ' Mono's message box draws its text from a private field rather than a label.
        Dim s = c.Text
        For Each fi In c.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi.FieldType Is GetType(String) Then s &= "|" & CStr(fi.GetValue(c))
        Next
        For Each child As Control In c.Controls
            s &= "|" & AllText(child)
        Next
        Return s
    End Function

    Public Sub Click(ByVal f As Control, ByVal text As String)
        For Each child As Control In f.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then
                CType(child, Button).PerformClick()
                Return
            End If
            Click(child, text)
        Next
    End Sub
End Module
