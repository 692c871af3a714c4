Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The database the tests run against: the SQL Server stand-in that tests/run starts on a fresh
''' file, on the port in SOLTABEX_TEST_PORT.
''' </summary>
Friend Module Db

    Friend ReadOnly Property ConnectionString As String
        Get
            Dim port = If(Environment.GetEnvironmentVariable("SOLTABEX_TEST_PORT"), "14330")
            Return "Data Source=localhost," & port & ";Initial Catalog=SoltaBex;User ID=soltabex;Password=soltabex"
        End Get
    End Property

    ''' <summary>Points the program at the test database and empties every table but EVENT.</summary>
    Friend Sub Reset()
        Global.SoltaBex.My.MySettings.Default("SoltaBexConnectionString") = ConnectionString
        Exec("DELETE FROM SCORE; DELETE FROM PREV_EXPERIENCE; DELETE FROM LEVEL_COACH; DELETE FROM GYMNAST_LEVEL; " &
             "DELETE FROM COACH; DELETE FROM GYMNAST; DELETE FROM LEVEL; DELETE FROM HOUSEHOLD")
    End Sub

    ''' <summary>Runs SQL whose values are given as @p0, @p1, ...</summary>
    Friend Sub Exec(sql As String, ParamArray values As Object())
        Using conn As New SqlConnection(ConnectionString), cmd = Command(conn, sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using conn As New SqlConnection(ConnectionString), cmd = Command(conn, sql, values)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function Command(conn As SqlConnection, sql As String, values As Object()) As SqlCommand
        conn.Open()
        Dim cmd As New SqlCommand(sql, conn)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    ''' <summary>A household, a gymnast in it, a level the gymnast is at.</summary>
    Friend Sub SeedGymnast(gymnastId As Integer, first As String, last As String, Optional levelId As String = "L4", Optional levelNumber As Integer = 4)
        If CInt(Scalar("SELECT COUNT(*) FROM HOUSEHOLD WHERE Household_ID = @p0", gymnastId)) = 0 Then
            Exec("INSERT INTO HOUSEHOLD (Household_ID, Household_LName) VALUES (@p0, @p1)", gymnastId, last)
        End If
        If CInt(Scalar("SELECT COUNT(*) FROM LEVEL WHERE Level_ID = @p0", levelId)) = 0 Then
            Exec("INSERT INTO LEVEL (Level_ID, Level_Number, Level_Requirements) VALUES (@p0, @p1, @p2)", levelId, levelNumber, "Level " & levelNumber)
        End If
        Exec("INSERT INTO GYMNAST (Gymnast_ID, Household_ID, Gymnast_FName, Gymnast_LName, Gymnast_DoB) VALUES (@p0, @p0, @p1, @p2, @p3)", gymnastId, first, last, New Date(2012, 3, 4))
        Exec("INSERT INTO GYMNAST_LEVEL (Gymnast_ID, Level_ID) VALUES (@p0, @p1)", gymnastId, levelId)
    End Sub

    Friend Sub SeedScore(gymnastId As Integer, eventId As String, score As Decimal, scoreDate As Date)
        Exec("INSERT INTO SCORE (Gymnast_ID, Event_ID, Score, Routine_Description, Routine_Feedback, Score_Date) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
             gymnastId, eventId, score, "routine", "feedback", scoreDate)
    End Sub
End Module

''' <summary>Runs forms on a fresh STA thread, as the program's own UI thread would.</summary>
Friend Module Ui

    Friend Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    action()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                        form.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Shows the form and lets its Load run.</summary>
    Friend Function Open(Of T As Form)(form As T) As T
        form.Show()
        Pump()
        Return form
    End Function

    Friend Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub
End Module

''' <summary>
''' Closes each message box the program shows (MsgBox and MessageBox.Show are modal) and keeps
''' its text.
''' </summary>
Friend Class MessageBoxes
    Implements IDisposable

    Friend ReadOnly Texts As New List(Of String)
    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 20}

    Friend Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
