<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
' Test helpers: each test gets a fresh database behind the SQL Server stand-in, and runs its steps on a
' thread of its own, as the program's UI thread, where every message box is answered and its text kept.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly dbFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "garvavan-test-" & Guid.NewGuid().ToString("N") & ".db")
    Private ReadOnly server As SqlServerStandIn.StandInServer
    ''' <summary>The text of every message box the program showed, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)

    Protected Sub New()
        server = New SqlServerStandIn.StandInServer(dbFile, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql"))
        ConnStr = "Data Source=127.0.0.1," & server.Start(0) & ";Initial Catalog=GarvaVan;User ID=sa;Password=standin;Pooling=false"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        IO.File.Delete(dbFile)
    End Sub

    ''' <summary>
    ''' Runs the steps on a new UI thread (so the default form instances are new too); a message box is
    ''' answered with its accept button (OK or Yes) and its text added to Messages.
    ''' </summary>
    Protected Sub OnUiThread(steps As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim ui As New Threading.Thread(
            Sub()
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                Dim answer As New Timer With {.Interval = 50}
                AddHandler answer.Tick, Sub() AnswerMessageBox()
                answer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                End Try
                answer.Dispose()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub AnswerMessageBox()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Runs the action once, from the UI thread's message loop (inside a modal window, too).</summary>
    Protected Shared Sub Later(action As Action)
        Dim once As New Timer With {.Interval = 300}
        AddHandler once.Tick, Sub()
                                  once.Dispose()
                                  action()
                              End Sub
        once.Start()
    End Sub

    ''' <summary>Lets the program handle what is pending (layout, painting, posted calls), as between a user's steps.</summary>
    Protected Shared Sub Settle()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Types the text at the end of the box, a key at a time, the way a user's edit reaches it.</summary>
    Protected Shared Sub TypeInto(box As TextBoxBase, text As String)
        For Each key As Char In text
            box.SelectionStart = box.TextLength
            box.SelectedText = key
        Next
    End Sub

    ''' <summary>Picks the item that shows the text, as a user picks it from the drop-down.</summary>
    Protected Shared Sub Pick(list As ComboBox, text As String)
        list.SelectedIndex = list.FindStringExact(text)
    End Sub

    ''' <summary>The items a drop-down shows.</summary>
    Protected Shared Function Items(list As ComboBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(item) list.GetItemText(item)).ToArray()
    End Function

    ''' <summary>What a grid shows: the display under the stand-in's grid.</summary>
    Protected Shared Function Shown(grid As Control) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>The shown text of a grid's column, found by its header, in each row.</summary>
    Protected Shared Function Column(grid As Control, header As String) As String()
        Dim view As DataGridView = Shown(grid)
        Dim col As DataGridViewColumn = view.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = header)
        Return view.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(col.Index).FormattedValue)).ToArray()
    End Function

    ''' <summary>Clicks the grid's row, then double-clicks it, as a user does.</summary>
    Protected Shared Sub DoubleClickRow(grid As Control, row As Integer)
        Dim view As DataGridView = Shown(grid)
        view.CurrentCell = view.Rows(row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {EventArgs.Empty})
    End Sub

    ''' <summary>Rows of a query, read through the program's data-access class.</summary>
    Protected Shared Function Rows(sql As String) As DataRow()
        Return New SQLSERVER().GetDataSet(sql).Tables(0).Rows.Cast(Of DataRow)().ToArray()
    End Function

    ''' <summary>A row's values joined with "|", numbers without trailing zeros, NULLs left out.</summary>
    Protected Shared Function Joined(row As DataRow) As String
        Return String.Join("|", row.ItemArray.Where(Function(v) Not IsDBNull(v)).Select(Function(v) If(TypeOf v Is Decimal, CDec(v).ToString("0.###"), CStr(v))))
    End Function
End Class
