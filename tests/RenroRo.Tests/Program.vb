Imports Mono.Data.Sqlite
Imports RenroRo

''' <summary>
''' Runs a test as the program runs: each start gets its own thread, so the forms' default
''' instances are new, and each database its own folder.
''' </summary>
Friend Module Program

    Public Function NewDatabaseFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "RenroRo.Tests", Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Starts the program on the database in folder, runs body, then closes its windows.</summary>
    Public Sub Start(ByVal folder As String, ByVal body As Action(Of RenroRo.My.MyProject.MyForms))
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    AppDomain.CurrentDomain.SetData("DataDirectory", folder)
                    Module1.point_c = 0
                    Dim forms As RenroRo.My.MyProject.MyForms = RenroRo.My.MyProject.Forms
                    forms.frmMain.Show()
                    body(forms)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Runs SQL on the database file in folder; the program creates it on its first start.</summary>
    Public Function Query(ByVal folder As String, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "Database1.mdf"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@v" & i, values(i))
                Next
                Dim table As New DataTable
                table.Load(command.ExecuteReader())
                Return table
            End Using
        End Using
    End Function

End Module
