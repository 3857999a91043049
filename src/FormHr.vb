' Fills eight grids with hour-by-month tables. Each row is one hour from 4 to 20, followed by
' twelve monthly values read from the arrays Form1.Irrad, Form1.PUMPED and FormLoads.Loadd.
' Form1.TypeSystem1 decides which arrays feed grids 2 and 5–8 and how the tab and text captions
' are labelled. Label1 decides whether the temperature grids show values as stored or converted to
' Fahrenheit. The form reads those shared arrays but never writes them, so each call shows
' whatever they hold at that moment.
Partial Public Class FormHr
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives Irrad slot 2 for each hour and month, in Fahrenheit or as stored depending on
    ''' Label1.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Its text is compared with the exact string "°F" to choose the temperature conversion for
    ''' grids 3 and 4.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Receives Irrad slot 5 for each hour and month, with the same temperature handling as
    ''' DataGridView3.
    ''' </summary>
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Rebuilds every grid from scratch, giving each 17 hourly rows, one per hour from 4 to 20.
    ''' Grid 8 also gets a final yearly-energy row, so it has 18 rows whenever the system type fills
    ''' its hourly rows.
    ''' </summary>
    Public Sub updateDataGridView1()
        ' MonthText holds one hour's twelve monthly strings, indexed 1–12 (slot 0 is unused), and
        ' is overwritten for each grid.
        Dim HR As Integer, M As Integer, MonthText(12) As String
        ' Clearing all eight grids first keeps repeated calls from appending a second set of
        ' hourly rows below the old ones.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView6.Rows.Clear()
        DataGridView7.Rows.Clear()
        DataGridView8.Rows.Clear()
        ' Hours before 4 and after 20 are never shown, because the loop runs only over 4 through
        ' 20.
        For HR = 4 To 20
            ' Grid 1 gets Irrad slot 1 unformatted, whatever the system type.
            DataGridView1.Rows.Add(HR, Form1.Irrad(1, HR, 1), Form1.Irrad(2, HR, 1), Form1.Irrad(3, HR, 1), Form1.Irrad(4, HR, 1), Form1.Irrad(5, HR, 1), Form1.Irrad(6, HR, 1), Form1.Irrad(7, HR, 1), Form1.Irrad(8, HR, 1), Form1.Irrad(9, HR, 1), Form1.Irrad(10, HR, 1), Form1.Irrad(11, HR, 1), Form1.Irrad(12, HR, 1))
            ' A system type other than 1, 3, 4 or 5 adds no rows to grids 2 and 5–7, and the tab
            ' captions stay as they were.
            Select Case Form1.TypeSystem1
                ' The captions are rewritten on every pass through the hour loop; they end with
                ' the same text each time.
                Case 1
                    TabPage2.Text = "Array" : TextBox1.Text = "Amps" : Label6.Text = ""
                    TabPage5.Text = "Load" : TextBox5.Text = "Amps"
                    TabPage6.Text = "-"
                    TabPage7.Text = "-" : TabPage8.Text = "-" : TextBox2.Text = ""
                    For M = 1 To 12
                        ' The "####.##" pattern rounds to two decimals and drops trailing zeros,
                        ' so 3.14159 shows as "3.14" and 12.5 as "12.5".
                        MonthText(M) = Format(Form1.Irrad(M, HR, 3), "####.##")
                    Next
                    DataGridView2.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                    For M = 1 To 12
                        ' The hour index into Loadd is shifted by 4, so the row for hour 4 reads
                        ' Loadd(11, M, 8) and the row for hour 20 reads index 24.
                        MonthText(M) = Format(FormLoads.Loadd(11, M, HR + 4), "####.##")
                    Next
                    DataGridView5.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                ' Grids 5–8 take PUMPED slots 4, 5, 6 and 3 in that order, each with its own
                ' rounding.
                Case 3
                    TabPage2.Text = "Array" : TabPage5.Text = "GPH" : TextBox5.Text = "GPH"
                    TabPage6.Text = "Volts" : TabPage7.Text = "Amps" : TabPage8.Text = "TDH-Ft" : TextBox2.Text = "THD in Ft"
                    For M = 1 To 12
                        MonthText(M) = Format(Form1.Irrad(M, HR, 4), "####.##")
                    Next
                    DataGridView2.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                    For M = 1 To 12
                        MonthText(M) = Format(Form1.PUMPED(4, M, HR), "####.##")
                    Next
                    DataGridView5.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                    For M = 1 To 12
                        ' The "##.##" pattern keeps two decimals. Integer digits beyond the two
                        ' placeholders are still printed, so 123.456 shows as "123.46".
                        MonthText(M) = Format(Form1.PUMPED(5, M, HR), "##.##")
                    Next
                    DataGridView6.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                    For M = 1 To 12
                        MonthText(M) = Format(Form1.PUMPED(6, M, HR), "##.##")
                    Next
                    DataGridView7.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                    For M = 1 To 12
                        ' The "###.#" pattern rounds to one decimal, so 45.67 shows as "45.7".
                        MonthText(M) = Format(Form1.PUMPED(3, M, HR), "###.#")
                    Next
                    DataGridView8.Rows.Add(HR, MonthText(1), MonthText(2), MonthText(3), MonthText(4), MonthText(5), MonthText(6), MonthText(7), MonthText(8), MonthText(9), MonthText(10), MonthText(11), MonthText(12))
                ' Here the values go into the grids as raw numbers with no rounding. No caption is
                ' set in this branch, so the captions from the last type 1 or 3 call stay in
                ' place.
                Case 4, 5
                    ' first insert array performance
                    DataGridView2.Rows.Add(HR, Form1.Irrad(1, HR, 4), Form1.Irrad(2, HR, 4), Form1.Irrad(3, HR, 4), Form1.Irrad(4, HR, 4), Form1.Irrad(5, HR, 4), Form1.Irrad(6, HR, 4), Form1.Irrad(7, HR, 4), Form1.Irrad(8, HR, 4), Form1.Irrad(9, HR, 4), Form1.Irrad(10, HR, 4), Form1.Irrad(11, HR, 4), Form1.Irrad(12, HR, 4))
                    DataGridView5.Rows.Add(HR, Form1.Irrad(1, HR, 6), Form1.Irrad(2, HR, 6), Form1.Irrad(3, HR, 6), Form1.Irrad(4, HR, 6), Form1.Irrad(5, HR, 6), Form1.Irrad(6, HR, 6), Form1.Irrad(7, HR, 6), Form1.Irrad(8, HR, 6), Form1.Irrad(9, HR, 6), Form1.Irrad(10, HR, 6), Form1.Irrad(11, HR, 6), Form1.Irrad(12, HR, 6))
                    DataGridView6.Rows.Add(HR, Form1.Irrad(1, HR, 7), Form1.Irrad(2, HR, 7), Form1.Irrad(3, HR, 7), Form1.Irrad(4, HR, 7), Form1.Irrad(5, HR, 7), Form1.Irrad(6, HR, 7), Form1.Irrad(7, HR, 7), Form1.Irrad(8, HR, 7), Form1.Irrad(9, HR, 7), Form1.Irrad(10, HR, 7), Form1.Irrad(11, HR, 7), Form1.Irrad(12, HR, 7))
                    DataGridView7.Rows.Add(HR, Form1.Irrad(1, HR, 8), Form1.Irrad(2, HR, 8), Form1.Irrad(3, HR, 8), Form1.Irrad(4, HR, 8), Form1.Irrad(5, HR, 8), Form1.Irrad(6, HR, 8), Form1.Irrad(7, HR, 8), Form1.Irrad(8, HR, 8), Form1.Irrad(9, HR, 8), Form1.Irrad(10, HR, 8), Form1.Irrad(11, HR, 8), Form1.Irrad(12, HR, 8))
                    DataGridView8.Rows.Add(HR, Form1.Irrad(1, HR, 9), Form1.Irrad(2, HR, 9), Form1.Irrad(3, HR, 9), Form1.Irrad(4, HR, 9), Form1.Irrad(5, HR, 9), Form1.Irrad(6, HR, 9), Form1.Irrad(7, HR, 9), Form1.Irrad(8, HR, 9), Form1.Irrad(9, HR, 9), Form1.Irrad(10, HR, 9), Form1.Irrad(11, HR, 9), Form1.Irrad(12, HR, 9))
            End Select
            ' Any other text, including an empty label, leaves the values as stored, with no
            ' conversion.
            If Label1.Text = "°F" Then
                ' Applies Fahrenheit = Celsius × 1.8 + 32, so a stored 25 shows as 77 and 0 shows
                ' as 32.
                DataGridView3.Rows.Add(HR, Form1.Irrad(1, HR, 2) * 1.8 + 32, Form1.Irrad(2, HR, 2) * 1.8 + 32, Form1.Irrad(3, HR, 2) * 1.8 + 32, Form1.Irrad(4, HR, 2) * 1.8 + 32, Form1.Irrad(5, HR, 2) * 1.8 + 32, Form1.Irrad(6, HR, 2) * 1.8 + 32, Form1.Irrad(7, HR, 2) * 1.8 + 32, Form1.Irrad(8, HR, 2) * 1.8 + 32, Form1.Irrad(9, HR, 2) * 1.8 + 32, Form1.Irrad(10, HR, 2) * 1.8 + 32, Form1.Irrad(11, HR, 2) * 1.8 + 32, Form1.Irrad(12, HR, 2) * 1.8 + 32)
                DataGridView4.Rows.Add(HR, Form1.Irrad(1, HR, 5) * 1.8 + 32, Form1.Irrad(2, HR, 5) * 1.8 + 32, Form1.Irrad(3, HR, 5) * 1.8 + 32, Form1.Irrad(4, HR, 5) * 1.8 + 32, Form1.Irrad(5, HR, 5) * 1.8 + 32, Form1.Irrad(6, HR, 5) * 1.8 + 32, Form1.Irrad(7, HR, 5) * 1.8 + 32, Form1.Irrad(8, HR, 5) * 1.8 + 32, Form1.Irrad(9, HR, 5) * 1.8 + 32, Form1.Irrad(10, HR, 5) * 1.8 + 32, Form1.Irrad(11, HR, 5) * 1.8 + 32, Form1.Irrad(12, HR, 5) * 1.8 + 32)
            Else   ' °C
                DataGridView3.Rows.Add(HR, Form1.Irrad(1, HR, 2), Form1.Irrad(2, HR, 2), Form1.Irrad(3, HR, 2), Form1.Irrad(4, HR, 2), Form1.Irrad(5, HR, 2), Form1.Irrad(6, HR, 2), Form1.Irrad(7, HR, 2), Form1.Irrad(8, HR, 2), Form1.Irrad(9, HR, 2), Form1.Irrad(10, HR, 2), Form1.Irrad(11, HR, 2), Form1.Irrad(12, HR, 2))
                DataGridView4.Rows.Add(HR, Form1.Irrad(1, HR, 5), Form1.Irrad(2, HR, 5), Form1.Irrad(3, HR, 5), Form1.Irrad(4, HR, 5), Form1.Irrad(5, HR, 5), Form1.Irrad(6, HR, 5), Form1.Irrad(7, HR, 5), Form1.Irrad(8, HR, 5), Form1.Irrad(9, HR, 5), Form1.Irrad(10, HR, 5), Form1.Irrad(11, HR, 5), Form1.Irrad(12, HR, 5))
            End If
        Next
        ' Added once, after the hour loop and regardless of system type, so for type 1 this is the
        ' only row in grid 8. It reads hour index 25 of Irrad slot 9, multiplies by the days in
        ' each month (28 for February) and divides by 1000. For example, 2000 in January gives
        ' 2000 × 31 / 1000 = 62.
        DataGridView8.Rows.Add("kWh/Yr", Form1.Irrad(1, 25, 9) * 31 / 1000, Form1.Irrad(2, 25, 9) * 28 / 1000, Form1.Irrad(3, 25, 9) * 31 / 1000, Form1.Irrad(4, 25, 9) * 30 / 1000, Form1.Irrad(5, 25, 9) * 31 / 1000, Form1.Irrad(6, 25, 9) * 30 / 1000, Form1.Irrad(7, 25, 9) * 31 / 1000, Form1.Irrad(8, 25, 9) * 31 / 1000, Form1.Irrad(9, 25, 9) * 30 / 1000, Form1.Irrad(10, 25, 9) * 31 / 1000, Form1.Irrad(11, 25, 9) * 30 / 1000, Form1.Irrad(12, 25, 9) * 31 / 1000)
    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click

    End Sub
End Class
