Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Answers the modal windows that a test opens, in order: each answer takes the next modal form
''' that shows. The texts of the message boxes are kept in Messages.
''' </summary>
Public Class Modals
    Implements IDisposable

    Private ReadOnly answers As Queue(Of Action(Of Form))
    Private ReadOnly seen As New Dictionary(Of Form, Date)
    Private WithEvents timer As New Timer With {.Interval = 50}
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        Me.answers = New Queue(Of Action(Of Form))(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            If seen.ContainsKey(f) AndAlso f.Visible AndAlso Now > seen(f).AddSeconds(10) Then
                Messages.Add("left open: " & f.Name)
                f.Close()
            End If
            If f.Modal AndAlso f.Visible AndAlso Not seen.ContainsKey(f) Then
                seen.Add(f, Now)
                Dim text As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(f)))
                Dim answer As Action(Of Form) = If(answers.Count > 0, answers.Dequeue(), Sub(x) x.Close())
                f.BeginInvoke(answer, f)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>How many answers are still waiting for their window.</summary>
    Public ReadOnly Property Pending As Integer
        Get
            Return answers.Count
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

    Public Shared Function Press(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    Public Shared Function Type(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = text
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a file dialog with a path and its Save or Open button.</summary>
    Public Shared Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   For Each box As ComboBox In f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox))
                       box.Text = path
                   Next
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Looks at a window, then closes it.</summary>
    Public Shared Function Look(ByVal check As Action(Of Form)) As Action(Of Form)
        Return Sub(f)
                   check(f)
                   f.Close()
               End Sub
    End Function

    ''' <summary>Raises a control's protected event method (OnKeyDown, OnMouseDoubleClick) as the user's key or mouse does.</summary>
    Public Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Filters a search window by a text (Enter) and double-clicks its first row.</summary>
    Public Shared Function Pick(ByVal filter As String) As Action(Of Form)
        Return Sub(f)
                   Dim box As TextBox = AllControls(f).OfType(Of TextBox)().First()
                   box.Text = filter
                   Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Dim grid As DataGridView = AllControls(f).OfType(Of DataGridView)().First()
                   grid.Rows(0).Selected = True
                   Raise(grid, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 30, 0))
                   Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
               End Sub
    End Function

    Public Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The rendering that a report window's viewer shows.</summary>
    Public Shared Function Report(ByVal f As Form) As String
        Return CType(f, ReportViewForm).CrystalReportViewer.Controls(0).Text
    End Function

    ''' <summary>Shows a form as the program does, runs the step, and waits until every answer has been used.</summary>
    Public Shared Sub Run(ByVal steps As Action, ByVal ParamArray answers() As Action(Of Form))
        Using m As New Modals(answers)
            steps()
            Dim until As Date = Now.AddSeconds(20)
            Do While m.Pending > 0 AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.Equal(0, m.Pending)
            Assert.DoesNotContain(m.Messages, Function(text) text.StartsWith("left open"))
        End Using
    End Sub
End Class

''' <summary>Each test starts from a fresh database made from mdb.sql, in trial mode.</summary>
Public MustInherit Class FreshDatabase
    Implements IDisposable

    Protected Sub New()
        Dim file As String = Path.Combine(Application.StartupPath, "mdb.mdb")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        If IO.File.Exists(file & ".away") Then IO.File.Delete(file & ".away")
        Using connection As SqliteConnection = Jet.JetEngine.Open(file), command As New SqliteCommand(IO.File.ReadAllText(Path.Combine(Application.StartupPath, "mdb.sql")), connection)
            command.ExecuteNonQuery()
        End Using
        Global.CheckPrint.My.Settings.Reload()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            f.Dispose()
        Next
    End Sub

    ''' <summary>Moves mdb.mdb aside, so that the program's next read fails as with a lost database, or puts it back.</summary>
    Protected Shared Sub DatabaseAway(ByVal away As Boolean)
        Dim file As String = Path.Combine(Application.StartupPath, "mdb.mdb")
        If away Then
            IO.File.Move(file, file & ".away")
        Else
            IO.File.Delete(file)
            IO.File.Move(file & ".away", file)
        End If
    End Sub

    Protected Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim table As DataTable = GetDataFromTable(sql, values)
        Return If(table.Rows.Count = 0, Nothing, table.Rows(0)(0))
    End Function
End Class
