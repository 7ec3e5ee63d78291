<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module ModalWindow
    ''' <summary>
    ''' Clicks a button whose handler shows a modal window and blocks until it closes, and runs
    ''' inside on that window once it is up, then closes it. A failure inside is thrown here.
    ''' </summary>
    Sub ClickWhileOpen(ByVal button As Button, ByVal inside As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each open As Form In Application.OpenForms
                                      If open IsNot button.FindForm() AndAlso open.Visible Then
                                          poll.Stop()
                                          Try
                                              inside(open)
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                          open.Close()
                                          Return
                                      End If
                                  Next
                              End Sub
        poll.Start()
        button.PerformClick()
        poll.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub
End Module
