Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: a fresh Blma.mdb in the working folder made from src/Blma.sql, a look into it,
' the forms' controls by name, and the text of a message box, closed from a timer.
Public Module Helpers

    Public Sub FreshDatabase(ParamArray statements As String())
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        IO.File.Delete("Blma.mdb")
        Query(IO.File.ReadAllText("Blma.sql") & String.Join(";", statements))
    End Sub

    ' The first column of every row the statement returns.
    Public Function Query(sql As String) As List(Of String)
        Dim values As New List(Of String)
        Using connection As New SqliteConnection("Data Source=Blma.mdb")
            connection.Open()
            Using reader = New SqliteCommand(sql, connection).ExecuteReader()
                While reader.Read()
                    values.Add(reader(0).ToString())
                End While
            End Using
        End Using
        Return values
    End Function

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls(name), T)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).SingleOrDefault()
    End Function

    ' Clicks the button and returns the text of the message box it shows, or Nothing.
    Public Function MessageOf(button As Button) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                    text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return text
    End Function

End Module
