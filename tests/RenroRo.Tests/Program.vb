Imports Mono.Data.Sqlite
Imports RenroRo

' The program keeps its connection, command and layout cursor in Module1, shared by every start.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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

    ''' <summary>Clicks button and closes the message box that it shows; returns the message.</summary>
    Public Function ClickAndCloseMessage(ByVal button As Button) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    box.Close()
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return message
    End Function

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

    ''' <summary>
    ''' The first points panels of frmMain stand in a grid of the given columns, the rest are hidden,
    ''' and GroupBox1, TextBox1 and ClrText_btn follow the given rows.
    ''' </summary>
    Public Sub AssertLayout(ByVal main As frmMain, ByVal points As Integer, ByVal rows As Integer, ByVal columns As Integer)
        For k As Integer = 1 To 100
            Dim panel As Control = main.GroupBox1.Controls(k - 1)
            Assert.Equal(k <= points, panel.Visible)
            If k <= points Then Assert.Equal(New Point(20 + 50 * ((k - 1) Mod columns), 20 + 50 * ((k - 1) \ columns)), panel.Location)
        Next
        Assert.Equal(New Size(20 + 50 * columns, 20 + 50 * rows), main.GroupBox1.Size)
        Assert.Equal(New Point(40, 140 + 50 * rows), main.TextBox1.Location)
        Assert.Equal(New Point(40, 270 + 50 * rows), main.ClrText_btn.Location)
    End Sub

End Module
