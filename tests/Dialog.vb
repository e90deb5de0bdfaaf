Imports Newtonsoft.Json.Linq
Imports velmeRio.Example
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialog

    Sub New()
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
    End Sub

    ''' <summary>The sample reply that example/ ships: every section, two rows in each list.</summary>
    Public Function SampleReply() As JArray
        Return JArray.Parse(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "reply.json")))
    End Function

    ''' <summary>Shows the dialog as the caller does, runs whenShown from its message loop once it is on
    ''' screen, as a click would, and returns it after ShowDialog has returned. An exception from
    ''' whenShown closes the dialog and is thrown again here, so the test fails instead of hanging.</summary>
    Public Function ShowDialog(reply As JArray, caller As CallerForm, whenShown As Action(Of frmBohunQualify)) As frmBohunQualify
        Dim dlg As New frmBohunQualify With {.MainForm = caller, .responseData = reply.ToString()}
        Dim failure As Exception = Nothing
        AddHandler dlg.Shown, Sub() dlg.BeginInvoke(Sub()
                                                        Try
                                                            whenShown(dlg)
                                                        Catch ex As Exception
                                                            failure = ex
                                                            dlg.Dispose()
                                                        End Try
                                                    End Sub)
        dlg.ShowDialog()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return dlg
    End Function

End Module
