''' <summary>
''' Sweeps a 10 by 10 grid of tilt and azimuth values through Form1's calculation and shows the
''' energy and dollar result for each pair in two grids. Update_Tilt_Az sets each axis's start and
''' step from the combo boxes. Button1_Click saves Form1's monthly Irrad(j,0,0) inputs and AZIMUTH,
''' then calls METGEN and ARRAYOUT once per cell. It highlights each grid's largest value, then
''' restores the saved inputs and runs the calculation again, so Form1 ends with the user's own
''' figures.
''' </summary>
Public Class FormOpt
    ''' <summary>
    ''' The first index is the azimuth step and the second is the tilt step, both 1 to 10; layer 1
    ''' holds energy and layer 2 holds dollars. Slice (i,0,3) holds the i-th tilt and slice (i,0,4)
    ''' holds the i-th azimuth.
    ''' </summary>
    Dim Values_vs_Orient(10, 10, 4) As Single
    ''' <summary>
    ''' Row 1 tracks energy and row 2 tracks dollars; column 0 is the best value, column 1 its
    ''' azimuth index and column 2 its tilt index.
    ''' </summary>
    Dim MaxVal(2, 2) As Single
    ''' <summary>
    ''' Slots 1 to 12 keep Form1.Irrad(j,0,0) and slot 0 keeps AZIMUTH for restoring after the
    ''' sweep.
    ''' </summary>
    Dim Temp_Save(12) As Single
    Dim Min_Tilt, Tilt_Step, Max_Tilt As Integer
    Dim Min_AZ, AZ_Step, Max_Az As Integer

    Private Sub FormOpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each assignment that changes an index raises SelectedIndexChanged and runs
        ' Update_Tilt_Az, which can replace the values set below.
        ComboBox1.SelectedIndex = 5
        ComboBox2.SelectedIndex = 0
        Min_AZ = 30
        Max_Az = -60
        TextBox1.Text = Max_Az
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        Min_Tilt = 0
        Max_Tilt = 45
        Tilt_Step = 5
        TextBox3.Text = Max_Tilt
        DataGridView1.ColumnHeadersVisible = False
        DataGridView2.ColumnHeadersVisible = False
        Label8.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Row_Dollars(10) As String
        Label8.Text = "Calculating"
        ' The sweep runs on the UI thread, so without Refresh the label would not repaint until it
        ' finishes.
        Label8.Refresh()
        For j As Integer = 1 To 12
            Temp_Save(j) = Form1.Irrad(j, 0, 0)
        Next

        Temp_Save(0) = Form1.AZIMUTH


        For Tilt_Count As Integer = 1 To 10
            Values_vs_Orient(Tilt_Count, 0, 4) = Min_AZ - AZ_Step * (Tilt_Count - 1)
            Values_vs_Orient(Tilt_Count, 0, 3) = Min_Tilt + Tilt_Step * (Tilt_Count - 1)
        Next

        MaxVal(1, 0) = 0 : MaxVal(2, 0) = 0 : MaxVal(1, 1) = 0 : MaxVal(2, 1) = 0 : MaxVal(1, 2) = 0 : MaxVal(2, 2) = 0
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView1.Rows.Add("Tilt", Values_vs_Orient(1, 0, 4), Values_vs_Orient(2, 0, 4), Values_vs_Orient(3, 0, 4), Values_vs_Orient(4, 0, 4), Values_vs_Orient(5, 0, 4), Values_vs_Orient(6, 0, 4), Values_vs_Orient(7, 0, 4), Values_vs_Orient(8, 0, 4), Values_vs_Orient(9, 0, 4), Values_vs_Orient(10, 0, 4))
        DataGridView2.Rows.Add("Tilt", Values_vs_Orient(1, 0, 4), Values_vs_Orient(2, 0, 4), Values_vs_Orient(3, 0, 4), Values_vs_Orient(4, 0, 4), Values_vs_Orient(5, 0, 4), Values_vs_Orient(6, 0, 4), Values_vs_Orient(7, 0, 4), Values_vs_Orient(8, 0, 4), Values_vs_Orient(9, 0, 4), Values_vs_Orient(10, 0, 4))

        For Tilt_Count As Integer = 1 To 10
            For j As Integer = 1 To 12
                Form1.Irrad(j, 0, 0) = Values_vs_Orient(Tilt_Count, 0, 3)
            Next

            For AZ_Count As Integer = 1 To 10
                Form1.AZIMUTH = Values_vs_Orient(AZ_Count, 0, 4)
                Form1.METGEN()
                Form1.ARRAYOUT()
                ' Dividing by 1000 and adding 0.5 before Int rounds to the nearest thousand, so
                ' 12345.6 becomes Int(12.85), which is 12.
                Values_vs_Orient(AZ_Count, Tilt_Count, 1) = Int(Form1.Irrad(0, 25, 9) / 1000 + 0.5)
                ' Row_Dollars holds only the current tilt row's currency strings; each row
                ' overwrites them.
                Row_Dollars(AZ_Count) = Format(Form1.Util_Value(26, 0, 2), "C")
                Values_vs_Orient(AZ_Count, Tilt_Count, 2) = Form1.Util_Value(26, 0, 2)

                ' The test is strict and starts from zero, so ties keep the first cell found, and
                ' if no value exceeds zero both indices stay 0.
                If Values_vs_Orient(AZ_Count, Tilt_Count, 1) > MaxVal(1, 0) Then
                    MaxVal(1, 0) = Values_vs_Orient(AZ_Count, Tilt_Count, 1)
                    MaxVal(1, 1) = AZ_Count
                    MaxVal(1, 2) = Tilt_Count
                End If

                If Values_vs_Orient(AZ_Count, Tilt_Count, 2) > MaxVal(2, 0) Then
                    MaxVal(2, 0) = Values_vs_Orient(AZ_Count, Tilt_Count, 2)
                    MaxVal(2, 1) = AZ_Count
                    MaxVal(2, 2) = Tilt_Count
                End If

            Next
            DataGridView1.Rows.Add(Values_vs_Orient(Tilt_Count, 0, 3), Values_vs_Orient(1, Tilt_Count, 1), Values_vs_Orient(2, Tilt_Count, 1), Values_vs_Orient(3, Tilt_Count, 1), Values_vs_Orient(4, Tilt_Count, 1), Values_vs_Orient(5, Tilt_Count, 1), Values_vs_Orient(6, Tilt_Count, 1), Values_vs_Orient(7, Tilt_Count, 1), Values_vs_Orient(8, Tilt_Count, 1), Values_vs_Orient(9, Tilt_Count, 1), Values_vs_Orient(10, Tilt_Count, 1))
            DataGridView2.Rows.Add(Values_vs_Orient(Tilt_Count, 0, 3), Row_Dollars(1), Row_Dollars(2), Row_Dollars(3), Row_Dollars(4), Row_Dollars(5), Row_Dollars(6), Row_Dollars(7), Row_Dollars(8), Row_Dollars(9), Row_Dollars(10))
        Next


        For j As Integer = 1 To 12
            Form1.Irrad(j, 0, 0) = Temp_Save(j)
        Next
        Form1.AZIMUTH = Temp_Save(0)
        ' The sweep left the last cell's results in Irrad, so the user's are worked out again.
        Form1.METGEN()
        Form1.ARRAYOUT()

        ' Row 0 of each grid is the azimuth header row added earlier, so tilt index n is grid row
        ' n. Column 0 holds the tilt label, so azimuth index n is cell n.
        Dim Best_Row As Integer = MaxVal(1, 2)
        Dim Best_Column As Integer = MaxVal(1, 1)
        DataGridView1.Rows(Best_Row).Cells(Best_Column).Style.BackColor = Color.LightGreen

        Best_Row = MaxVal(2, 2)
        Best_Column = MaxVal(2, 1)
        DataGridView2.Rows(Best_Row).Cells(Best_Column).Style.BackColor = Color.LightGreen
        Label8.Text = "-"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding instead of closing keeps the fields and grid contents for the next time the form
        ' is shown.
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Call Update_Tilt_Az()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Call Update_Tilt_Az()
    End Sub


    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Call Update_Tilt_Az()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Call Update_Tilt_Az()
    End Sub

    Sub Update_Tilt_Az()
        ' Val returns 0 for text that does not start with a number.
        Min_AZ = Val(ComboBox1.SelectedItem)
        AZ_Step = Val(ComboBox2.SelectedItem)
        ' The grid has ten columns, so the last azimuth is nine steps below the first: a start of
        ' 30 with a step of 10 gives -60. Tilt counts upward the same way below.
        Max_Az = Min_AZ - (9 * AZ_Step)
        TextBox1.Text = Max_Az
        Min_Tilt = Val(ComboBox3.SelectedItem)
        Tilt_Step = Val(ComboBox4.SelectedItem)
        Max_Tilt = Min_Tilt + (9 * Tilt_Step)
        TextBox3.Text = Max_Tilt
    End Sub
End Class
