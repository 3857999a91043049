' Loads a pipe-size table from PipeSizes.csv into the shared Pipes array and shows it in four
' grids so the user can pick values for FormPump_DC. Form load fills everything, and each click
' handler later reads only Pipes and FormPump_DC.Metric. Grids 1 and 4 show Pipes rows 1 to 20,
' converted to millimetres when Metric is 1. Grids 2 and 3 show the first two fields of rows 21 to
' 24. A click rebuilds that grid, highlights the chosen cell and copies the raw Pipes string into
' FormPump_DC.Water and one of its text boxes.
Partial Public Class FormPipe
    Public Shared instr2(300) As String
    ''' <summary>
    ''' Row index is the CSV record number counted from 0, and column index is the field number
    ''' counted from 1, so column 0 is never filled. Any record past row 30 or with more than 30
    ''' fields is out of bounds.
    ''' </summary>
    Public Shared Pipes(30, 30) As String 'Dim array for pipe sizes
    Private Sub FormPipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '   lookup data
        Dim PipeArray(20) As String
        Dim PipeArray1(20) As String
        Dim Jcount As Integer
        Dim Icount As Integer ' Counters
        Dim Part As String

        'Get Pipe Size Data
        Using reader As New Microsoft.VisualBasic.FileIO.TextFieldParser("PipeSizes.csv")
            ' Read the CSV file
            reader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            reader.Delimiters = New String() {","}
            ' Starting at -1 makes the first record land in row 0, which no grid displays.
            Icount = -1
            While Not reader.EndOfData
                Try
                    PipeArray = reader.ReadFields()
                    Icount = Icount + 1
                    ' Fields are stored from column 1 so that Pipes(r, 1) is the first field.
                    Jcount = 1
                    For Each Part In PipeArray
                        Pipes(Icount, Jcount) = Part
                        Jcount = Jcount + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    ' Icount was not advanced for the bad line, so every later record moves up one
                    ' row and the fixed row numbers used below shift with it.
                    MsgBox("Line " & ex.Message & " is invalid.  Skipping")
                End Try
            End While
        End Using

        ' Clearing first stops duplicate rows if the form loads again.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()

        Jcount = 1
        ' Row 1 is added unconverted in either unit mode, so it acts as the caption row that the
        ' click handlers ignore.
        DataGridView1.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
        DataGridView4.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
        For Jcount = 2 To 20
            ' Only the values 0 and 1 add data rows. Any other value leaves just the caption row.
            Select Case FormPump_DC.Metric
                Case 0 '   English Units
                    DataGridView1.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
                    DataGridView4.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
                Case 1  '  Metric Units
                    For Icount = 2 To 10
                        ' Blank cells stay blank instead of becoming zero after conversion.
                        If Pipes(Jcount, Icount) = "" Then
                            PipeArray1(Icount) = Pipes(Jcount, Icount)
                        Else
                            ' Each value is scaled by 25.4. For example, "2.067" gives 52.5018,
                            ' which the "####.##" format shows as "52.5".
                            PipeArray1(Icount) = Format(Val(Pipes(Jcount, Icount) * 25.4), "####.##")
                        End If
                    Next
                    DataGridView1.Rows.Add(Pipes(Jcount, 1), PipeArray1(2), PipeArray1(3), PipeArray1(4), PipeArray1(5), PipeArray1(6), PipeArray1(7), PipeArray1(8), PipeArray1(9), PipeArray1(10))
                    DataGridView4.Rows.Add(Pipes(Jcount, 1), PipeArray1(2), PipeArray1(3), PipeArray1(4), PipeArray1(5), PipeArray1(6), PipeArray1(7), PipeArray1(8), PipeArray1(9), PipeArray1(10))
            End Select
        Next
        ' Rows 21 to 24 hold two-field entries. Row 21 is the caption row that grid clicks skip.
        DataGridView2.Rows.Add(Pipes(21, 1), Pipes(21, 2))
        DataGridView2.Rows.Add(Pipes(22, 1), Pipes(22, 2))
        DataGridView2.Rows.Add(Pipes(23, 1), Pipes(23, 2))
        DataGridView2.Rows.Add(Pipes(24, 1), Pipes(24, 2))
        DataGridView3.Rows.Add(Pipes(21, 1), Pipes(21, 2))
        DataGridView3.Rows.Add(Pipes(22, 1), Pipes(22, 2))
        DataGridView3.Rows.Add(Pipes(23, 1), Pipes(23, 2))
        DataGridView3.Rows.Add(Pipes(24, 1), Pipes(24, 2))

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide keeps this instance alive, so the loaded Pipes data and highlights remain when the
        ' form is shown again.
        Me.Hide()
        FormPump_DC.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim Jcount As Integer, Icount As Integer
        Dim PipeArray1(10) As String
        Dim iRows As Integer, iColumns As Integer

        ' Grid row r shows Pipes row r+1 because the grid starts at Pipes row 1. Grid column c
        ' maps to field c+1. For example, clicking grid row 3, column 2 reads Pipes(4, 3).
        iRows = e.RowIndex + 1
        iColumns = e.ColumnIndex + 1
        ' Clicks on the caption row or on the first column, which holds the size names, select
        ' nothing.
        If iRows = 1 Then Exit Sub
        If iColumns = 1 Then Exit Sub
        ' Rebuilding the rows removes the highlight from any earlier selection, so only one cell
        ' is green.
        DataGridView1.Rows.Clear()
        Jcount = 1
        DataGridView1.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
        For Jcount = 2 To 20
            Select Case FormPump_DC.Metric
                Case 0 '   English Units
                    DataGridView1.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
                Case 1  '  Metric Units
                    For Icount = 2 To 10
                        If Pipes(Jcount, Icount) = "" Then
                            PipeArray1(Icount) = Pipes(Jcount, Icount)
                        Else
                            PipeArray1(Icount) = Format(Val(Pipes(Jcount, Icount) * 25.4), "####.##")
                        End If
                    Next
                    DataGridView1.Rows.Add(Pipes(Jcount, 1), PipeArray1(2), PipeArray1(3), PipeArray1(4), PipeArray1(5), PipeArray1(6), PipeArray1(7), PipeArray1(8), PipeArray1(9), PipeArray1(10))
            End Select
        Next
        '   Highlight Value selected, so user knows what has been selected
        DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen

        ' The stored value is the raw string from Pipes, even when the grid is showing the
        ' converted metric figure.
        FormPump_DC.Water(6, 0) = Pipes(iRows, iColumns)
        ' The flag is 1 only while TextBox5 is being set and drops back to 0 straight after, so
        ' FormPump_DC code that checks it can tell this change came from here.
        FormPump_DC.FreezeChanges = 1
        FormPump_DC.TextBox5.Text = Pipes(iRows, iColumns)
        FormPump_DC.FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Works the same way as the grid 1 handler, but the selection goes to Water(8, 0) and
    ''' TextBox6.
    ''' </summary>
    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick
        Dim iRows As Integer, iColumns As Integer
        Dim Jcount As Integer, Icount As Integer
        Dim PipeArray1(10) As String

        iRows = e.RowIndex + 1
        iColumns = e.ColumnIndex + 1
        If iRows = 1 Then Exit Sub
        If iColumns = 1 Then Exit Sub
        DataGridView4.Rows.Clear()
        Jcount = 1
        DataGridView4.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
        For Jcount = 2 To 20
            Select Case FormPump_DC.Metric
                Case 0 '   English Units
                    DataGridView4.Rows.Add(Pipes(Jcount, 1), Pipes(Jcount, 2), Pipes(Jcount, 3), Pipes(Jcount, 4), Pipes(Jcount, 5), Pipes(Jcount, 6), Pipes(Jcount, 7), Pipes(Jcount, 8), Pipes(Jcount, 9), Pipes(Jcount, 10))
                Case 1  '  Metric Units
                    For Icount = 2 To 10
                        If Pipes(Jcount, Icount) = "" Then
                            PipeArray1(Icount) = Pipes(Jcount, Icount)
                        Else
                            PipeArray1(Icount) = Format(Val(Pipes(Jcount, Icount) * 25.4), "####.##")
                        End If
                    Next
                    DataGridView4.Rows.Add(Pipes(Jcount, 1), PipeArray1(2), PipeArray1(3), PipeArray1(4), PipeArray1(5), PipeArray1(6), PipeArray1(7), PipeArray1(8), PipeArray1(9), PipeArray1(10))
            End Select
        Next

        '   Highlight Value selected, so user knows what has been selected
        DataGridView4.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightGreen
        ' As in grid 1, the unconverted value is stored regardless of the unit mode.
        FormPump_DC.Water(8, 0) = Pipes(iRows, iColumns)
        FormPump_DC.FreezeChanges = 1
        FormPump_DC.TextBox6.Text = Pipes(iRows, iColumns)
        FormPump_DC.FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Grid 2 lists the entries from Pipes rows 21 to 24.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        Dim iRows As Integer

        ' Grid row r maps to Pipes row r+21. For example, grid row 2 reads Pipes(23, ...), and
        ' grid row 0 is the caption row.
        iRows = e.RowIndex + 21

        If iRows = 21 Then Exit Sub
        ' The list is rebuilt to clear the previous highlight before the new row is marked.
        DataGridView2.Rows.Clear()
        DataGridView2.Rows.Add(Pipes(21, 1), Pipes(21, 2))
        DataGridView2.Rows.Add(Pipes(22, 1), Pipes(22, 2))
        DataGridView2.Rows.Add(Pipes(23, 1), Pipes(23, 2))
        DataGridView2.Rows.Add(Pipes(24, 1), Pipes(24, 2))

        '   Highlight Value selected, so user knows what has been selected
        DataGridView2.Rows(e.RowIndex).Cells(0).Style.BackColor = Color.LightGreen
        ' The whole row is highlighted because the selection is an entry, not a single cell.
        DataGridView2.Rows(e.RowIndex).Cells(1).Style.BackColor = Color.LightGreen

        ' The second field goes into Water(11, 0), while the text box shows the first field as the
        ' visible label.
        FormPump_DC.Water(11, 0) = Pipes(iRows, 2)
        FormPump_DC.FreezeChanges = 1
        FormPump_DC.TextBox11.Text = Pipes(iRows, 1)
        FormPump_DC.FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Same as the grid 2 handler, but the selection goes to Water(12, 0) and TextBox12.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        Dim iRows As Integer

        iRows = e.RowIndex + 21

        If iRows = 21 Then Exit Sub
        DataGridView3.Rows.Clear()
        DataGridView3.Rows.Add(Pipes(21, 1), Pipes(21, 2))
        DataGridView3.Rows.Add(Pipes(22, 1), Pipes(22, 2))
        DataGridView3.Rows.Add(Pipes(23, 1), Pipes(23, 2))
        DataGridView3.Rows.Add(Pipes(24, 1), Pipes(24, 2))

        '   Highlight Value selected, so user knows what has been selected
        DataGridView3.Rows(e.RowIndex).Cells(0).Style.BackColor = Color.LightGreen
        DataGridView3.Rows(e.RowIndex).Cells(1).Style.BackColor = Color.LightGreen

        ' Only field 2 is stored here, and field 1 is shown in TextBox12, matching the split used
        ' for grid 2.
        FormPump_DC.Water(12, 0) = Pipes(iRows, 2)
        FormPump_DC.FreezeChanges = 1
        FormPump_DC.TextBox12.Text = Pipes(iRows, 1)
        FormPump_DC.FreezeChanges = 0
    End Sub
End Class
