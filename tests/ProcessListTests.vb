''' <summary>
''' Drives the process list dialog Form2, both as Form1's process menu opens it modally and as a
''' form shown directly. Each test finds the test runner's own process by the ID in the third
''' column, since that row is present in any list. The tests check the formatted memory column, that
''' the tray menu is detached while the list is open and given back after, header sorting, and that
''' refreshing keeps the selection.
''' </summary>
Public Class ProcessListTests
    Inherits FormTest

    Private Shared ReadOnly Self As Diagnostics.Process = Diagnostics.Process.GetCurrentProcess()

    Private Shared Function OwnRow(list As ListView) As ListViewItem
        ' Single fails when the own row is missing or appears twice.
        Return list.Items.Cast(Of ListViewItem)().Single(Function(r) r.SubItems(2).Text = Self.Id.ToString())
    End Function

    Private Shared Function Column(list As ListView, index As Integer) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(index).Text).ToArray()
    End Function

    <Fact>
    Public Sub ProcessMenuListsThisProcessWithItsMemory()
        Dim f = ShowForm1()
        Dim check As New WhenShown(Of Form2)(
            Sub(list)
                ' While the modal list is open, the tray icon has no context menu.
                Assert.Null(f.TaskIcon.ContextMenuStrip)
                Dim row = OwnRow(list.ListView1)
                Assert.Equal(Self.ProcessName, row.Text)
                Dim bytes = row.SubItems(1).Text
                ' Stripping the culture's group separator and formatting again must give the same
                ' text. For example, 12,345,678 becomes 12345678 and formats back to 12,345,678.
                Dim count = CLng(bytes.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator, ""))
                Assert.Equal(Format(count, "###,###,###,##0"), bytes)
                Assert.True(count > 0)
                Assert.Equal(1, list.ListView1.SelectedItems.Count)
            End Sub)
        f.M_Prozess.PerformClick()
        check.Verify()
        Assert.Same(f.ContextM, f.TaskIcon.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub TrayDoubleClickClosesTheListAndGivesTheMenuBack()
        Dim f = ShowForm1()
        ' Should ShowDialog never return, its modal loop outlives the test: the guard ends the run.
        Dim guard As New Timer With {.Interval = 5000, .Enabled = True}
        AddHandler guard.Tick, Sub()
                                   Console.WriteLine("TrayDoubleClickClosesTheListAndGivesTheMenuBack: Form2.ShowDialog did not return")
                                   Environment.Exit(1)
                               End Sub
        Dim check As New WhenShown(Of Form2)(
            Sub(list)
                Raise(f.TaskIcon, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                Assert.False(list.Visible)
            End Sub)
        f.M_Prozess.PerformClick()
        guard.Dispose()
        check.Verify()
        ' Reads Form1's private Form2Go flag, which must be False once the list has closed.
        Assert.False(CBool(GetType(Form1).GetField("Form2Go", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
        Assert.Same(f.ContextM, f.TaskIcon.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub ColumnClickSortsAndASecondClickTurnsTheDirection()
        Using list As New Form2()
            list.Show()
            Dim click = Sub(index As Integer) Raise(list.ListView1, "OnColumnClick", New ColumnClickEventArgs(index))

            ' Sorted by name, ascending, at first: a click on that header turns it.
            click(0)
            Assert.Equal("- Prozess", list.ListView1.Columns(0).Text)
            Dim names = Column(list.ListView1, 0).Select(Function(n) LCase(n)).ToArray()
            Assert.Equal(names.OrderByDescending(Function(n) n, StringComparer.Ordinal), names)
            click(0)
            Assert.Equal("+ Prozess", list.ListView1.Columns(0).Text)
            names = Column(list.ListView1, 0).Select(Function(n) LCase(n)).ToArray()
            Assert.Equal(names.OrderBy(Function(n) n, StringComparer.Ordinal), names)

            ' A click on another header sorts that column ascending and clears the mark from the
            ' old one.
            click(2)
            Assert.Equal("+ ID", list.ListView1.Columns(2).Text)
            Assert.Equal("Prozess", list.ListView1.Columns(0).Text)
            ' IDs are compared as numbers, so 9 must come before 10.
            Dim ids = Column(list.ListView1, 2).Select(Function(id) CLng(id)).ToArray()
            Assert.Equal(ids.OrderBy(Function(id) id), ids)
            click(2)
            Assert.Equal("- ID", list.ListView1.Columns(2).Text)
            ids = Column(list.ListView1, 2).Select(Function(id) CLng(id)).ToArray()
            Assert.Equal(ids.OrderByDescending(Function(id) id), ids)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshKeepsTheSelectedProcess()
        Using list As New Form2()
            list.Show()
            Dim row = OwnRow(list.ListView1)
            row.Selected = True
            ' Refresh rebuilds the rows, and the selection is matched by process ID, not by the
            ' row object.
            list.But_Refresh.PerformClick()
            Assert.Equal(row.SubItems(2).Text, list.ListView1.SelectedItems.Cast(Of ListViewItem)().Single().SubItems(2).Text)
        End Using
    End Sub

End Class
