''' <summary>
''' Runs every test on one thread, as the program runs its forms, and answers the modal windows that
''' the code opens: Answer queues the caption of the button to press in each next one. A modal window
''' that nothing answers is closed and fails the test.
''' </summary>
Module UI
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private unexpected As String
    Private ReadOnly thread As Threading.Thread = Start()

    ReadOnly Property Forms As WindowsApplication2.My.MyProject.MyForms
        Get
            Return WindowsApplication2.My.MyProject.Forms
        End Get
    End Property

    Sub Answer(ByVal ParamArray buttons() As String)
        For Each b In buttons
            answers.Enqueue(b)
        Next
    End Sub

    ''' <summary>
    ''' Runs body with an emptied main window shown, then closes what it left open.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         Forms.iplmain.Show()
                         Forms.iplmain.ResetToolStripMenuItem.PerformClick()
                         body()
                         If answers.Count > 0 Then Throw New Exception("No window asked for " & answers.Peek)
                         If unexpected IsNot Nothing Then Throw New Exception("Unanswered window: " & unexpected)
                     Catch ex As Exception
                         failure = ex
                     Finally
                         answers.Clear()
                         unexpected = Nothing
                         For Each f In Application.OpenForms.Cast(Of Form).ToArray()
                             If f IsNot Forms.iplmain Then f.Close()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(20000) Then Throw New TimeoutException()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Raises a protected On... event method, as typing, clicking or time would.
    ''' </summary>
    Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Types key into box: a key that no handler marks handled goes in, as it does from the keyboard.
    ''' </summary>
    Sub Type(ByVal box As TextBoxBase, ByVal key As Char)
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        If Not e.Handled Then box.SelectedText = key
    End Sub

    Private Function Start() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                          Dim timer As New Timer With {.Interval = 50}
                                          AddHandler timer.Tick, AddressOf Tick
                                          timer.Start()
                                          For Each a In work.GetConsumingEnumerable()
                                              a()
                                          Next
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal Then
                If answers.Count = 0 Then
                    unexpected = f.Text
                    f.Close()
                    Exit Sub
                End If
                For Each b In f.Controls.OfType(Of Button)()
                    If b.Visible AndAlso b.Text.Replace("&", "") = answers.Peek Then
                        answers.Dequeue()
                        b.PerformClick()
                        Exit Sub
                    End If
                Next
                unexpected = f.Text & " without " & answers.Peek
                f.Close()
            End If
        Next
    End Sub
End Module
