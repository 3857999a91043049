<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Load_Num = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Hour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hourly amperes of load number (11 = all loads)"
        '
        'Load_Num
        '
        Me.Load_Num.FormattingEnabled = True
        Me.Load_Num.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.Load_Num.Location = New System.Drawing.Point(360, 7)
        Me.Load_Num.Name = "Load_Num"
        Me.Load_Num.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Load_Num.Size = New System.Drawing.Size(60, 21)
        Me.Load_Num.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(660, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Return to Loads"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour, Me.Jan, Me.Feb, Me.Mar, Me.Apr, Me.May, Me.Jun, Me.Jul, Me.Aug, Me.Sep, Me.Oct, Me.Nov, Me.Dec})
        Me.DataGridView3.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(790, 560)
        Me.DataGridView3.TabIndex = 3
        '
        'Hour
        '
        Me.Hour.HeaderText = "Hour"
        Me.Hour.Name = "Hour"
        Me.Hour.Width = 40
        '
        'Jan
        '
        Me.Jan.HeaderText = "Jan"
        Me.Jan.Name = "Jan"
        Me.Jan.Width = 57
        '
        'Feb
        '
        Me.Feb.HeaderText = "Feb"
        Me.Feb.Name = "Feb"
        Me.Feb.Width = 57
        '
        'Mar
        '
        Me.Mar.HeaderText = "Mar"
        Me.Mar.Name = "Mar"
        Me.Mar.Width = 57
        '
        'Apr
        '
        Me.Apr.HeaderText = "Apr"
        Me.Apr.Name = "Apr"
        Me.Apr.Width = 57
        '
        'May
        '
        Me.May.HeaderText = "May"
        Me.May.Name = "May"
        Me.May.Width = 57
        '
        'Jun
        '
        Me.Jun.HeaderText = "Jun"
        Me.Jun.Name = "Jun"
        Me.Jun.Width = 57
        '
        'Jul
        '
        Me.Jul.HeaderText = "Jul"
        Me.Jul.Name = "Jul"
        Me.Jul.Width = 57
        '
        'Aug
        '
        Me.Aug.HeaderText = "Aug"
        Me.Aug.Name = "Aug"
        Me.Aug.Width = 57
        '
        'Sep
        '
        Me.Sep.HeaderText = "Sep"
        Me.Sep.Name = "Sep"
        Me.Sep.Width = 57
        '
        'Oct
        '
        Me.Oct.HeaderText = "Oct"
        Me.Oct.Name = "Oct"
        Me.Oct.Width = 57
        '
        'Nov
        '
        Me.Nov.HeaderText = "Nov"
        Me.Nov.Name = "Nov"
        Me.Nov.Width = 57
        '
        'Dec
        '
        Me.Dec.HeaderText = "Dec"
        Me.Dec.Name = "Dec"
        Me.Dec.Width = 57
        '
        'FormDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 612)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Load_Num)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormDetail"
        Me.Text = "PowerSwift™ - Hourly Ampere Detail of the Loads"
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Load_Num As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Hour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
