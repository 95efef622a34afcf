Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' What every test shares: a fresh database beside the program, fresh screens with the main menu
''' shown, and a hand on the message boxes, cells and keys that the screens react to.
''' </summary>
Public MustInherit Class ShopTest
    Protected Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    <SetUp>
    Public Sub StartFresh()
        Dim forms = MyProject.Forms
        For Each screen In forms.GetType().GetProperties()
            screen.SetValue(forms, Nothing)
        Next
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "belsalix.db"))
        Rows(IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "belsalix.sql")))
        cnn = Activator.CreateInstance(cnn.GetType())
        MyProject.Forms.หน้าหลัก.Show()
    End Sub

    ''' <summary>Runs SQL on the database file itself; each row comes back as its values joined by "|".</summary>
    Protected Shared Function Rows(sql As String) As List(Of String)
        Dim found As New List(Of String)
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "belsalix.db")), command = db.CreateCommand()
            db.Open()
            command.CommandText = sql
            Using reader = command.ExecuteReader()
                While reader.Read()
                    found.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader(i), Globalization.CultureInfo.InvariantCulture))))
                End While
            End Using
        End Using
        Return found
    End Function

    ''' <summary>Opens the reports screen from the menu.</summary>
    Protected Shared Function OpenReports() As ออกรายงาน
        MyProject.Forms.หน้าหลัก.Button2.PerformClick()
        Return MyProject.Forms.ออกรายงาน
    End Function

    ''' <summary>Sets the reports' date range without ever making it a reversed one.</summary>
    Protected Shared Sub SetRange(reports As ออกรายงาน, first As Date, last As Date)
        reports.dtp1.Value = New Date(2000, 1, 1)
        reports.dtp2.Value = last
        reports.dtp1.Value = first
    End Sub

    ''' <summary>Runs the action, closes the message box that it shows and returns its text (Nothing when none showed).</summary>
    Protected Shared Function MessageShownBy(action As Action) As String
        Dim text As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    text = box.GetType().GetField("msgbox_text", Hidden).GetValue(box)
                    box.Close()
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return text
    End Function

    ''' <summary>Raises a control's event through its protected On... method, so the form's handler runs as it would.</summary>
    Protected Shared Sub Raise(control As Control, onEvent As String, e As EventArgs)
        control.GetType().GetMethod(onEvent, Hidden, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>Clicks the content of a row's first cell: the row becomes the current row, as a mouse click makes it.</summary>
    Protected Shared Sub ClickCell(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    ''' <summary>Clicks a column's header text: the form's handler gets row -1, as on Windows.</summary>
    Protected Shared Sub ClickHeader(grid As DataGridView)
        Dim key = GetType(DataGridView).GetField("CellContentClickEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim handlers As ComponentModel.EventHandlerList = GetType(ComponentModel.Component).GetProperty("Events", Hidden).GetValue(grid)
        CType(handlers(key), DataGridViewCellEventHandler).Invoke(grid, New DataGridViewCellEventArgs(0, -1))
    End Sub

    Protected Shared Sub PressEnter(box As TextBox)
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>The texts of one grid column, row by row.</summary>
    Protected Shared Function Column(grid As DataGridView, index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(index).Value.ToString()).ToList()
    End Function

    ''' <summary>The product codes whose stock cell (column 4) is marked red.</summary>
    Protected Shared Function LowStock(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(4).Style.BackColor = Color.Red).Select(Function(r) r.Cells(0).Value.ToString()).ToList()
    End Function

    ''' <summary>The lines of a list view, each as its texts joined by "|".</summary>
    Protected Shared Function Lines(list As ListView) As List(Of String)
        Return list.Items.Cast(Of ListViewItem)().Select(Function(item) String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function
End Class
