' Lists running processes in a ListView with their name, private memory size in bytes, ID and
' executable path. The list is sorted by a column and direction kept in My.Settings. SET_Prozess
' collects the processes into ProzessListe, calls SET_Prozess_Sort to reorder that array in place,
' builds the rows from it and then drops the array. Form load, the refresh button and a column
' header click each rebuild the whole list through SET_Prozess. The Tag of But_Refresh carries the
' ID text of the last selected row across rebuilds, so the same process can be selected again.
Imports System.Diagnostics
Public Class Form2
    ''' <summary>
    ''' One process as collected by SET_Prozess; pByte holds PrivateMemorySize64, and pEXE holds the
    ''' main module path or an access-denied text.
    ''' </summary>
    Structure ProzessEintrag
        Public pName As String
        Public pByte As Long
        Public pID As Long
        Public pEXE As String
        Public pBest As Boolean
    End Structure
    ''' <summary>
    ''' Shared by SET_Prozess and SET_Prozess_Sort; it is filled only during a SET_Prozess run, with
    ''' entries at 1 to UBound, and set to Nothing at its end.
    ''' </summary>
    Public ProzessListe() As ProzessEintrag
    ''' <summary>
    ''' Sprache 1 picks German header text and any other value picks English; the list is built
    ''' straight away, so the form shows data on first display.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Sprache = 1 Then
            ColumnHeader1.Text = "Prozesse"
            ColumnHeader4.Text = "Datei"
        Else
            ColumnHeader1.Text = "Process"
            ColumnHeader4.Text = "File"
        End If
        SET_Prozess()
    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch: it gathers the processes, sorts them, fills the rows and
    ''' restores the earlier selection. Row changes sit between BeginUpdate and EndUpdate so the
    ''' list repaints once, and But_Refresh is disabled while this runs.
    ''' </summary>
    Private Sub SET_Prozess()
        Dim Pnr As Integer

        Debug.Print("SET_Prozess")
        ' Slot 0 is left empty so the process count always equals UBound(ProzessListe).
        ReDim ProzessListe(0)

        ListView1.BeginUpdate()
        ListView1.Items.Clear()
        But_Refresh.Enabled = False

        ' Each Process object is disposed right after its values are copied into ProzessListe.
        For Each proc As Process In Process.GetProcesses()
            ' Processes reporting no private memory get no row.
            If proc.PrivateMemorySize64 > 0 Then
                Try
                    ' The slot is grown before any property that can throw is read, so a process
                    ' whose details fail still keeps its slot and gets a row.
                    Pnr = Pnr + 1
                    ReDim Preserve ProzessListe(Pnr)
                    ProzessListe(Pnr).pName = proc.ProcessName
                    ProzessListe(Pnr).pByte = proc.PrivateMemorySize64
                    ProzessListe(Pnr).pID = proc.Id
                    ' MainModule is read last, so when it throws for a process that may not be
                    ' inspected, the name, size and ID already stored are kept and only the file
                    ' text comes from the Catch branch.
                    ProzessListe(Pnr).pEXE = proc.MainModule.FileName
                Catch
                    Select Case My.Settings.Sprache
                        Case 1
                            ProzessListe(Pnr).pEXE = "Dateiname nicht verfügbar. Zugriff verweigert"
                        Case 2
                            ProzessListe(Pnr).pEXE = "File name not available. Access denied"
                    End Select
                End Try
            End If
            proc.Dispose()
        Next
        If Pnr > 0 Then
            Dim Zeile As Integer
            ' Sorting works on ProzessListe, so it has to run before the rows are built from it.
            SET_Prozess_Sort()
            ' Rows are added in sorted array order, so row r shows ProzessListe(r + 1).
            For i As Integer = 1 To Pnr
                ' The format groups digits and keeps at least one, e.g. 1234567 becomes
                ' "1,234,567" with the culture's group separator, and 0 becomes "0".
                Dim t As String() = New String(3) {ProzessListe(i).pName, Format(ProzessListe(i).pByte, "###,###,###,##0"), ProzessListe(i).pID.ToString, ProzessListe(i).pEXE}
                Dim Item As New ListViewItem(t)
                ListView1.Items.AddRange(New ListViewItem() {Item})
            Next

            ' The header-size pass runs second, so its widths are the ones left on the columns.
            ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            ListView1.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            ' Zeile is a 0-based row index; 0 means either "not found" or "first row", and both
            ' select row 0.
            Zeile = 0
            For c As Integer = 1 To Pnr
                ' The Tag holds the ID text of the last selected row; CLng(Nothing) gives 0 before
                ' any selection. c - 1 maps the 1-based ProzessListe index to the 0-based row.
                If CLng(But_Refresh.Tag) = ProzessListe(c).pID Then
                    Zeile = c - 1
                    Exit For
                End If
            Next
            ' Row 0 also covers a stored ID that is no longer in the new list.
            If Zeile = 0 Then
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
                ListView1.EnsureVisible(0)
            Else
                ListView1.Items(Zeile).Selected = True
                ListView1.Items(Zeile).Focused = True
                ListView1.EnsureVisible(Zeile)
            End If
            ' Moves keyboard focus to the list, so arrow keys start from the restored row.
            ListView1.Select()
        End If
        But_Refresh.Enabled = True
        ListView1.EndUpdate()

        ' SET_Prozess_Sort must only be called while ProzessListe is filled.
        ProzessListe = Nothing
        Pnr = 0
    End Sub
    ''' <summary>
    ''' Shell sort of ProzessListe on the column in FormSort, with FormSortWie choosing the direction;
    ''' the gap starts at half the count and halves each pass.
    ''' </summary>
    Private Sub SET_Prozess_Sort()
        ' Gap width for the current pass; being an Integer, it takes the rounded results of the
        ' divisions below.
        Dim half As Integer
        Debug.Print("SET_Prozess_Sort")
        Dim Tausch As ProzessEintrag
        ' Equals the process count, since entries start at index 1.
        Dim lb As Integer = UBound(ProzessListe)
        Select Case My.Settings.Sprache
            ' Headers are rebuilt from plain labels so the "+ " or "- " mark does not pile up on
            ' repeated sorts; as in Form2_Load, any value but 1 gives English.
            Case 1
                ListView1.Columns(0).Text = "Prozess"
                ListView1.Columns(1).Text = "Bytes"
                ListView1.Columns(2).Text = "ID"
                ListView1.Columns(3).Text = "Datei"
            Case Else
                ListView1.Columns(0).Text = "Process"
                ListView1.Columns(1).Text = "Bytes"
                ListView1.Columns(2).Text = "ID"
                ListView1.Columns(3).Text = "File"
        End Select
        ' FormSortWie True means descending and is marked "- "; False means ascending and is
        ' marked "+ ". Only the sorted column gets a mark.
        If My.Settings.FormSortWie = True Then
            ListView1.Columns(My.Settings.FormSort).Text = "- " & ListView1.Columns(My.Settings.FormSort).Text
        Else
            ListView1.Columns(My.Settings.FormSort).Text = "+ " & ListView1.Columns(My.Settings.FormSort).Text
        End If
        ' Cases 0 to 3 follow the column order of the rows built in SET_Prozess: name, bytes, ID,
        ' file. Name and file compare lower-cased text, while bytes and ID compare numbers.
        Select Case My.Settings.FormSort
            Case 0 'ProzessName 0..0...0..9..a..z
                If My.Settings.FormSortWie = True Then
                    ' Double to Integer conversion rounds half to even: for lb = 5, 2.5 gives a
                    ' gap of 2, then 1, and 0.5 gives 0, which ends the loop; for lb = 7, 3.5
                    ' gives 4, then 2, 1 and 0.
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            ' A swap happens when the earlier entry is smaller, so larger names
                            ' move forward and the order ends up descending.
                            Do While j > 0 And (LCase(ProzessListe(j).pName) < (LCase(ProzessListe(j + half).pName)))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                ' After a swap, j steps back by the gap to compare the moved entry
                                ' with the one a gap earlier, as in an insertion sort on each
                                ' gap-spaced chain; j = 0 ends the walk.
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                Else
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            ' Here the swap happens when the earlier entry is larger, which gives
                            ' ascending order.
                            Do While j >= 0 And (LCase(ProzessListe(j).pName) > (LCase(ProzessListe(j + half).pName)))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                End If
            ' The passes compare the numeric sizes rather than the formatted text, so 900 sorts
            ' before 1,000.
            Case 1 'Bytes
                If My.Settings.FormSortWie = True Then
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j > 0 And (ProzessListe(j).pByte < (ProzessListe(j + half).pByte))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                Else
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j > 0 And (ProzessListe(j).pByte > (ProzessListe(j + half).pByte))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                End If
            ' Numeric comparison of process IDs, with the same direction rule as above.
            Case 2 'ID
                If My.Settings.FormSortWie = True Then
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j > 0 And (ProzessListe(j).pID < (ProzessListe(j + half).pID))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                Else
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j >= 0 And (ProzessListe(j).pID > (ProzessListe(j + half).pID))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                End If
            ' Compares lower-cased paths, so the access-denied text sorts among them like any
            ' other path.
            Case 3 'Datei
                If My.Settings.FormSortWie = True Then
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j > 0 And (LCase(ProzessListe(j).pEXE) < (LCase(ProzessListe(j + half).pEXE)))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                Else
                    half = lb / 2
                    Do While half > 0
                        For i As Integer = 0 To lb - half
                            Dim j As Integer = i
                            Do While j >= 0 And (LCase(ProzessListe(j).pEXE) > (LCase(ProzessListe(j + half).pEXE)))
                                Tausch = ProzessListe(j)
                                ProzessListe(j) = ProzessListe(j + half)
                                ProzessListe(j + half) = Tausch
                                If j > half Then
                                    j = j - half
                                Else
                                    j = 0
                                End If
                            Loop
                        Next i
                        half = half / 2
                    Loop
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clicking the column already sorted flips the direction; clicking another column switches to
    ''' it and starts ascending.
    ''' </summary>
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        But_Refresh.Enabled = False
        If My.Settings.FormSort = e.Column Then
            If My.Settings.FormSortWie = True Then
                My.Settings.FormSortWie = False
            Else
                My.Settings.FormSortWie = True
            End If
        Else
            My.Settings.FormSortWie = False
        End If
        ' Stored before SET_Prozess runs, since SET_Prozess_Sort reads both settings.
        My.Settings.FormSort = e.Column
        SET_Prozess()
        But_Refresh.Enabled = True
    End Sub

    Private Sub ListView1_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        ' Takes the ID column text written by pID.ToString, which SET_Prozess turns back with CLng
        ' to find the row again. The event is raised for deselection as well, so Tag holds the ID
        ' of whichever item changed state last.
        But_Refresh.Tag = e.Item.SubItems(2).Text
    End Sub

    Private Sub But_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Refresh.Click
        But_Refresh.Enabled = False
        ' Lets pending window messages run, so the disabled button is painted before the process
        ' enumeration holds the UI thread.
        My.Application.DoEvents()
        SET_Prozess()
        But_Refresh.Enabled = True
    End Sub
End Class
