Imports MySql.Data.MySqlClient

'All tests share one database, the Shared fields and the default form instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    'Runs parameterized SQL (@p0, @p1, ...) on the program's own database and returns the first value.
    Function Db(sql As String, ParamArray values() As Object) As Object
        Using connection As New MySqlConnection(Global.Homework1.My.MySettings.Default.DBConnection)
            Dim command As New MySqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    'Opens the button's tab, as a user must, presses the button, closes every message box it
    'shows and returns their texts.
    Function Press(form As Form, name As String) As List(Of String)
        Dim button = Find(Of Button)(form, name)
        Dim page = TryCast(button.Parent, TabPage)
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Return texts
    End Function

    'Closes what an earlier test left open, so each starts from the program's first window.
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Module
