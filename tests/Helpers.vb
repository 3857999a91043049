<Assembly: LevelOfParallelism(1)>

''' <summary>
''' The program's forms, reached through their default instances as the program reaches them.
''' </summary>
Module Helpers
    ReadOnly Property F As Global.PowerSwift.My.MyProject.MyForms
        Get
            Return Global.PowerSwift.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Starts over as a new user would: new forms, 12 V and no loads. Form1 opens and calculates.
    ''' </summary>
    Sub Fresh()
        F.FormDetail = Nothing : F.FormHr = Nothing : F.FormLoads = Nothing : F.FormOpt = Nothing
        F.FormPipe = Nothing : F.FormPump_DC = Nothing : F.Form1 = Nothing
        Global.PowerSwift.Form1.NomVolt = 12
        Array.Clear(Global.PowerSwift.FormLoads.Loadd, 0, Global.PowerSwift.FormLoads.Loadd.Length)
        F.Form1.Show()
    End Sub

    ''' <summary>A user's click on a grid cell, which raises CellClick and CellContentClick.</summary>
    Sub ClickCell(ByVal Grid As DataGridView, ByVal Column As Integer, ByVal Row As Integer)
        Dim Args As New DataGridViewCellEventArgs(Column, Row)
        For Each Name In {"OnCellClick", "OnCellContentClick"}
            GetType(DataGridView).GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {Args})
        Next
    End Sub

    ''' <summary>Enters a load as a user does: description, DC or AC, amps, profile, hours, Add Load.</summary>
    Sub AddLoad(ByVal Description As String, ByVal Amps As String, ByVal Hours As String, ByVal Profile As Integer, Optional ByVal Kind As Integer = 0)
        With F.FormLoads
            .TextBox1.Text = Description
            .ComboBox4.SelectedIndex = Kind
            .TextBox2.Text = Amps
            .ComboBox3.SelectedIndex = Profile - 1
            If Hours <> "" Then .TextBox4.Text = Hours
            .Button2.PerformClick()
        End With
    End Sub

    Function Cell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Column As Integer) As String
        Return Convert.ToString(Grid.Rows(Row).Cells(Column).Value)
    End Function
End Module
