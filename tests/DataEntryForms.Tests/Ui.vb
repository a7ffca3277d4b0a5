Imports System.Globalization
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's screens as a user does: Run starts something that shows a modal screen,
''' then runs the steps one by one from that screen's message loop, so a step may click a button
''' that opens a message box and the next step may read and close it.
''' </summary>
Friend Module Ui

    Public Sub Run(ByVal start As Action, ParamArray steps() As Action)
        Dim failure As Exception = Nothing
        Dim pending As New Queue(Of Action)(steps)
        ' Each run has a thread of its own, as each start of the program has, so the screens'
        ' default instances are new.
        Dim program As New Thread(
            Sub()
                Try
                    RunSteps(start, pending, failure)
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        program.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(pending.Count = 0, "the screen closed before all steps ran")
    End Sub

    Private Sub RunSteps(ByVal start As Action, ByVal pending As Queue(Of Action), ByRef failure As Exception)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP")
        Dim stepFailure As Exception = Nothing
        Dim ticks As Integer = 0
        Dim shown As New HashSet(Of Form)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    Dim forms As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                    If forms.Length = 0 Then Return
                    shown.UnionWith(forms)
                    If stepFailure Is Nothing AndAlso pending.Count > 0 AndAlso ticks < 300 Then
                        Dim nextStep As Action = pending.Dequeue()
                        forms.Last().BeginInvoke(New Action(
                            Sub()
                                Try
                                    nextStep()
                                Catch ex As Exception
                                    stepFailure = ex
                                End Try
                            End Sub))
                    Else
                        If stepFailure Is Nothing AndAlso pending.Count > 0 Then stepFailure = New TimeoutException("the steps did not finish")
                        forms.Last().Close()
                    End If
                End Sub
            timer.Start()
            start()
        End Using
        ' A closed dialog is only hidden; let go of it here, on its own thread.
        For Each form As Form In shown
            form.Dispose()
        Next
        failure = stepFailure
    End Sub

    ''' <summary>The newest open screen of the type.</summary>
    Public Function Screen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Reads the open message box's text and closes it, as the user's OK does.</summary>
    Public Function Message() As String
        Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        Assert.True(box IsNot Nothing, "no message box is open")
        Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        box.Close()
        Return text
    End Function

    ''' <summary>Shows the tab page that holds the control, as a click on its tab does.</summary>
    Public Sub ShowPageOf(ByVal control As Control)
        Dim page As TabPage = TryCast(control.Parent, TabPage)
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        If control.Parent IsNot Nothing Then ShowPageOf(control.Parent)
    End Sub

    ''' <summary>Types into a field and leaves it with the tab key's move.</summary>
    Public Sub Type(ByVal field As Control, ByVal text As String)
        ShowPageOf(field)
        field.Focus()
        field.Text = text
        field.FindForm().SelectNextControl(field, True, True, True, True)
    End Sub

    ''' <summary>Types into each named field of the screen in turn.</summary>
    Public Sub Fill(ByVal screen As Form, ParamArray nameAndText() As String)
        For index As Integer = 0 To nameAndText.Length - 1 Step 2
            Type(screen.Controls.Find(nameAndText(index), True)(0), nameAndText(index + 1))
        Next
    End Sub

    ''' <summary>The data file that 実行 writes for a screen, emptied before a test.</summary>
    Public Function DataFile(ByVal screenId As String) As String
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "NSAA1A_" & screenId & ".txt")
        IO.File.Delete(path)
        Return path
    End Function

    Public Function Records(ByVal path As String) As String()
        Return If(IO.File.Exists(path), IO.File.ReadAllLines(path), New String() {})
    End Function

End Module
