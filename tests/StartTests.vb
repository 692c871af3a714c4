''' <summary>
''' Starts the whole program through its application object and checks that the start menu opens
''' each of the four forms, and that each form closes with its own btnClose. The checks run from a
''' one-time Application.Idle handler, because app.Run blocks until the menu closes. Any failure is
''' stored, the message loop is ended, and the exception is rethrown once Ui.Run returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartShowsTheMenuWhichOpensEachForm()
        Db.Reset()
        Dim opened As New List(Of String)
        Dim failure As Exception = Nothing
        Ui.Run(Sub()
                   Dim app As New Global.SoltaBex.My.MyApplication()
                   Dim onIdle As EventHandler = Nothing
                   onIdle = Sub()
                                ' Idle fires repeatedly, so the handler unhooks itself and the
                                ' checks run only once.
                                RemoveHandler Application.Idle, onIdle
                                Try
                                    Using boxes As New MessageBoxes()
                                        Dim menu = Application.OpenForms.OfType(Of StartMenu)().Single()
                                        For Each button In {menu.btnHousehold, menu.btnGymnastScore, menu.btnLevel, menu.btnSearch}
                                            button.PerformClick()
                                            Ui.Pump()
                                            ' The form just opened is the last one in OpenForms.
                                            Dim form = Application.OpenForms.Cast(Of Form)().Last()
                                            opened.Add(form.Name)
                                            CType(form.Controls("btnClose"), Button).PerformClick()
                                        Next
                                        Assert.Empty(boxes.Texts)
                                        ' Once every form has closed itself, only the menu is
                                        ' left.
                                        Assert.Single(Application.OpenForms.Cast(Of Form)())
                                        ' Closing the menu lets app.Run return.
                                        menu.Close()
                                    End Using
                                Catch ex As Exception
                                    failure = ex
                                    Application.Exit()
                                End Try
                            End Sub
                   AddHandler Application.Idle, onIdle
                   app.Run(New String() {})
               End Sub)
        If failure IsNot Nothing Then Throw failure
        Assert.Equal({"HOUSEHOLD", "GYMNAST_SCORE", "LEVEL", "GymnastSearch"}, opened)
    End Sub
End Class
