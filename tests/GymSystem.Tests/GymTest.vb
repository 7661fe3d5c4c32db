Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Microsoft.Reporting.WinForms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: a fresh database made from src/Gym.sql under the test's own OLEDB_ROOT,
''' and a timer that answers each message box (Reply, Yes unless a test says otherwise) and keeps
''' its text in Messages.
''' </summary>
Public MustInherit Class GymTest
    Implements IDisposable

    Protected ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "gym-" & Guid.NewGuid.ToString("N"))
    Protected ReadOnly Messages As New List(Of String)
    Protected Reply As DialogResult = DialogResult.Yes
    Private answerer As Timer

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "Gym"))
        Environment.SetEnvironmentVariable("OLEDB_ROOT", Root)
        Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gym.sql")))
    End Sub

    ''' <summary>Shows the form as the program does, with the message-box answerer running.</summary>
    Protected Function Open(Of T As Form)(form As T) As T
        If answerer Is Nothing Then
            answerer = New Timer With {.Interval = 30}
            AddHandler answerer.Tick, AddressOf AnswerBoxes
            answerer.Start()
        End If
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Sub AnswerBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType.Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Reply
            End If
        Next
    End Sub

    ''' <summary>Raises a control's protected On... method, as a user's click or drop-down does.</summary>
    Protected Shared Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType}, Nothing).Invoke(control, {args})
    End Sub

    Protected Shared Sub ClickRow(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid(0, row)
        Raise(grid, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Protected Shared Sub DropDown(combo As ComboBox)
        Raise(combo, "OnDropDown", EventArgs.Empty)
    End Sub

    ''' <summary>The rows that a report viewer shows, each as its cells joined by "|".</summary>
    Protected Shared Function Shown(viewer As ReportViewer) As List(Of String)
        Dim grid = viewer.Controls.OfType(Of DataGridView).Single()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    Protected Function Connect() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=" & Path.Combine(Root, "Gym", "Gym.mdb"))
        db.Open()
        Return db
    End Function

    Protected Sub Exec(sql As String)
        Using db = Connect(), c = db.CreateCommand()
            c.CommandText = sql
            c.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Every row of a query, each as its cells' text joined by "|".</summary>
    Protected Function Rows(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using db = Connect(), c = db.CreateCommand()
            c.CommandText = sql
            Using r = c.ExecuteReader()
                While r.Read()
                    result.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(i) Convert.ToString(r(i)))))
                End While
            End Using
        End Using
        Return result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        If answerer IsNot Nothing Then answerer.Dispose()
        Directory.Delete(Root, True)
    End Sub
End Class
