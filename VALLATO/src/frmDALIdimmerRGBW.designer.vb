<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDALIdimmerRGBW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDALIdimmerRGBW))
        Me.txtRgbw03 = New System.Windows.Forms.TextBox()
        Me.txtRgbw04 = New System.Windows.Forms.TextBox()
        Me.txtRgbw05 = New System.Windows.Forms.TextBox()
        Me.txtRgbw06 = New System.Windows.Forms.TextBox()
        Me.txtRgbw07 = New System.Windows.Forms.TextBox()
        Me.txtRgbw08 = New System.Windows.Forms.TextBox()
        Me.txtRgbw02 = New System.Windows.Forms.TextBox()
        Me.txtRgbw01 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txtRgbw11 = New System.Windows.Forms.TextBox()
        Me.txtRgbw12 = New System.Windows.Forms.TextBox()
        Me.txtRgbw13 = New System.Windows.Forms.TextBox()
        Me.txtRgbw14 = New System.Windows.Forms.TextBox()
        Me.txtRgbw15 = New System.Windows.Forms.TextBox()
        Me.txtRgbw16 = New System.Windows.Forms.TextBox()
        Me.txtRgbw10 = New System.Windows.Forms.TextBox()
        Me.txtRgbw09 = New System.Windows.Forms.TextBox()
        Me.txtRgbw19 = New System.Windows.Forms.TextBox()
        Me.txtRgbw20 = New System.Windows.Forms.TextBox()
        Me.txtRgbw21 = New System.Windows.Forms.TextBox()
        Me.txtRgbw22 = New System.Windows.Forms.TextBox()
        Me.txtRgbw23 = New System.Windows.Forms.TextBox()
        Me.txtRgbw24 = New System.Windows.Forms.TextBox()
        Me.txtRgbw18 = New System.Windows.Forms.TextBox()
        Me.txtRgbw17 = New System.Windows.Forms.TextBox()
        Me.txtRgbw27 = New System.Windows.Forms.TextBox()
        Me.txtRgbw28 = New System.Windows.Forms.TextBox()
        Me.txtRgbw29 = New System.Windows.Forms.TextBox()
        Me.txtRgbw30 = New System.Windows.Forms.TextBox()
        Me.txtRgbw31 = New System.Windows.Forms.TextBox()
        Me.txtRgbw32 = New System.Windows.Forms.TextBox()
        Me.txtRgbw26 = New System.Windows.Forms.TextBox()
        Me.txtRgbw25 = New System.Windows.Forms.TextBox()
        Me.txtRgbw35 = New System.Windows.Forms.TextBox()
        Me.txtRgbw36 = New System.Windows.Forms.TextBox()
        Me.txtRgbw37 = New System.Windows.Forms.TextBox()
        Me.txtRgbw38 = New System.Windows.Forms.TextBox()
        Me.txtRgbw39 = New System.Windows.Forms.TextBox()
        Me.txtRgbw40 = New System.Windows.Forms.TextBox()
        Me.txtRgbw34 = New System.Windows.Forms.TextBox()
        Me.txtRgbw33 = New System.Windows.Forms.TextBox()
        Me.txtRgbw43 = New System.Windows.Forms.TextBox()
        Me.txtRgbw44 = New System.Windows.Forms.TextBox()
        Me.txtRgbw45 = New System.Windows.Forms.TextBox()
        Me.txtRgbw46 = New System.Windows.Forms.TextBox()
        Me.txtRgbw47 = New System.Windows.Forms.TextBox()
        Me.txtRgbw48 = New System.Windows.Forms.TextBox()
        Me.txtRgbw42 = New System.Windows.Forms.TextBox()
        Me.txtRgbw41 = New System.Windows.Forms.TextBox()
        Me.txtRgbw59 = New System.Windows.Forms.TextBox()
        Me.txtRgbw60 = New System.Windows.Forms.TextBox()
        Me.txtRgbw61 = New System.Windows.Forms.TextBox()
        Me.txtRgbw62 = New System.Windows.Forms.TextBox()
        Me.txtRgbw63 = New System.Windows.Forms.TextBox()
        Me.txtRgbw64 = New System.Windows.Forms.TextBox()
        Me.txtRgbw58 = New System.Windows.Forms.TextBox()
        Me.txtRgbw57 = New System.Windows.Forms.TextBox()
        Me.txtRgbw51 = New System.Windows.Forms.TextBox()
        Me.txtRgbw52 = New System.Windows.Forms.TextBox()
        Me.txtRgbw53 = New System.Windows.Forms.TextBox()
        Me.txtRgbw54 = New System.Windows.Forms.TextBox()
        Me.txtRgbw55 = New System.Windows.Forms.TextBox()
        Me.txtRgbw56 = New System.Windows.Forms.TextBox()
        Me.txtRgbw50 = New System.Windows.Forms.TextBox()
        Me.txtRgbw49 = New System.Windows.Forms.TextBox()
        Me.btnReloadDimConf = New System.Windows.Forms.Button()
        Me.btnUpdateDimConf = New System.Windows.Forms.Button()
        Me.lblDimmerGestTitle = New System.Windows.Forms.Label()
        Me.lblDimmerLegend1 = New System.Windows.Forms.Label()
        Me.lblDimmerLegend2 = New System.Windows.Forms.Label()
        Me.btnDALIdimmerExit = New System.Windows.Forms.Button()
        Me.lblDimmerPage = New System.Windows.Forms.Label()
        Me.lblDALIdimmerMessage = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtRgbw03
        '
        Me.txtRgbw03.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw03.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw03.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw03.ForeColor = System.Drawing.Color.White
        Me.txtRgbw03.Location = New System.Drawing.Point(102, 58)
        Me.txtRgbw03.MaxLength = 5
        Me.txtRgbw03.Name = "txtRgbw03"
        Me.txtRgbw03.ReadOnly = True
        Me.txtRgbw03.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw03.TabIndex = 140
        Me.txtRgbw03.Text = "02"
        Me.txtRgbw03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw04
        '
        Me.txtRgbw04.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw04.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw04.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw04.ForeColor = System.Drawing.Color.White
        Me.txtRgbw04.Location = New System.Drawing.Point(144, 58)
        Me.txtRgbw04.MaxLength = 5
        Me.txtRgbw04.Name = "txtRgbw04"
        Me.txtRgbw04.ReadOnly = True
        Me.txtRgbw04.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw04.TabIndex = 139
        Me.txtRgbw04.Text = "03"
        Me.txtRgbw04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw05
        '
        Me.txtRgbw05.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw05.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw05.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw05.ForeColor = System.Drawing.Color.White
        Me.txtRgbw05.Location = New System.Drawing.Point(186, 58)
        Me.txtRgbw05.MaxLength = 5
        Me.txtRgbw05.Name = "txtRgbw05"
        Me.txtRgbw05.ReadOnly = True
        Me.txtRgbw05.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw05.TabIndex = 138
        Me.txtRgbw05.Text = "04"
        Me.txtRgbw05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw06
        '
        Me.txtRgbw06.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw06.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw06.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw06.ForeColor = System.Drawing.Color.White
        Me.txtRgbw06.Location = New System.Drawing.Point(230, 58)
        Me.txtRgbw06.MaxLength = 5
        Me.txtRgbw06.Name = "txtRgbw06"
        Me.txtRgbw06.ReadOnly = True
        Me.txtRgbw06.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw06.TabIndex = 137
        Me.txtRgbw06.Text = "05"
        Me.txtRgbw06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw07
        '
        Me.txtRgbw07.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw07.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw07.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw07.ForeColor = System.Drawing.Color.White
        Me.txtRgbw07.Location = New System.Drawing.Point(272, 58)
        Me.txtRgbw07.MaxLength = 5
        Me.txtRgbw07.Name = "txtRgbw07"
        Me.txtRgbw07.ReadOnly = True
        Me.txtRgbw07.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw07.TabIndex = 136
        Me.txtRgbw07.Text = "06"
        Me.txtRgbw07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw08
        '
        Me.txtRgbw08.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw08.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw08.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw08.ForeColor = System.Drawing.Color.White
        Me.txtRgbw08.Location = New System.Drawing.Point(314, 58)
        Me.txtRgbw08.MaxLength = 5
        Me.txtRgbw08.Name = "txtRgbw08"
        Me.txtRgbw08.ReadOnly = True
        Me.txtRgbw08.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw08.TabIndex = 135
        Me.txtRgbw08.Text = "07"
        Me.txtRgbw08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw02
        '
        Me.txtRgbw02.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw02.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw02.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw02.ForeColor = System.Drawing.Color.White
        Me.txtRgbw02.Location = New System.Drawing.Point(59, 58)
        Me.txtRgbw02.MaxLength = 5
        Me.txtRgbw02.Name = "txtRgbw02"
        Me.txtRgbw02.ReadOnly = True
        Me.txtRgbw02.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw02.TabIndex = 132
        Me.txtRgbw02.Text = "01"
        Me.txtRgbw02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw01
        '
        Me.txtRgbw01.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw01.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw01.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw01.ForeColor = System.Drawing.Color.White
        Me.txtRgbw01.Location = New System.Drawing.Point(19, 58)
        Me.txtRgbw01.MaxLength = 5
        Me.txtRgbw01.Name = "txtRgbw01"
        Me.txtRgbw01.ReadOnly = True
        Me.txtRgbw01.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw01.TabIndex = 131
        Me.txtRgbw01.Text = "00"
        Me.txtRgbw01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(388, 22)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(32, 26)
        Me.TextBox2.TabIndex = 195
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Blue
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(388, 75)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(32, 26)
        Me.TextBox3.TabIndex = 196
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw11
        '
        Me.txtRgbw11.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw11.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw11.ForeColor = System.Drawing.Color.White
        Me.txtRgbw11.Location = New System.Drawing.Point(102, 85)
        Me.txtRgbw11.MaxLength = 5
        Me.txtRgbw11.Name = "txtRgbw11"
        Me.txtRgbw11.ReadOnly = True
        Me.txtRgbw11.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw11.TabIndex = 204
        Me.txtRgbw11.Text = "10"
        Me.txtRgbw11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw12
        '
        Me.txtRgbw12.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw12.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw12.ForeColor = System.Drawing.Color.White
        Me.txtRgbw12.Location = New System.Drawing.Point(144, 85)
        Me.txtRgbw12.MaxLength = 5
        Me.txtRgbw12.Name = "txtRgbw12"
        Me.txtRgbw12.ReadOnly = True
        Me.txtRgbw12.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw12.TabIndex = 203
        Me.txtRgbw12.Text = "11"
        Me.txtRgbw12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw13
        '
        Me.txtRgbw13.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw13.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw13.ForeColor = System.Drawing.Color.White
        Me.txtRgbw13.Location = New System.Drawing.Point(186, 85)
        Me.txtRgbw13.MaxLength = 5
        Me.txtRgbw13.Name = "txtRgbw13"
        Me.txtRgbw13.ReadOnly = True
        Me.txtRgbw13.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw13.TabIndex = 202
        Me.txtRgbw13.Text = "12"
        Me.txtRgbw13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw14
        '
        Me.txtRgbw14.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw14.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw14.ForeColor = System.Drawing.Color.White
        Me.txtRgbw14.Location = New System.Drawing.Point(230, 85)
        Me.txtRgbw14.MaxLength = 5
        Me.txtRgbw14.Name = "txtRgbw14"
        Me.txtRgbw14.ReadOnly = True
        Me.txtRgbw14.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw14.TabIndex = 201
        Me.txtRgbw14.Text = "13"
        Me.txtRgbw14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw15
        '
        Me.txtRgbw15.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw15.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw15.ForeColor = System.Drawing.Color.White
        Me.txtRgbw15.Location = New System.Drawing.Point(272, 85)
        Me.txtRgbw15.MaxLength = 5
        Me.txtRgbw15.Name = "txtRgbw15"
        Me.txtRgbw15.ReadOnly = True
        Me.txtRgbw15.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw15.TabIndex = 200
        Me.txtRgbw15.Text = "14"
        Me.txtRgbw15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw16
        '
        Me.txtRgbw16.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw16.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw16.ForeColor = System.Drawing.Color.White
        Me.txtRgbw16.Location = New System.Drawing.Point(314, 85)
        Me.txtRgbw16.MaxLength = 5
        Me.txtRgbw16.Name = "txtRgbw16"
        Me.txtRgbw16.ReadOnly = True
        Me.txtRgbw16.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw16.TabIndex = 199
        Me.txtRgbw16.Text = "15"
        Me.txtRgbw16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw10
        '
        Me.txtRgbw10.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw10.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw10.ForeColor = System.Drawing.Color.White
        Me.txtRgbw10.Location = New System.Drawing.Point(59, 85)
        Me.txtRgbw10.MaxLength = 5
        Me.txtRgbw10.Name = "txtRgbw10"
        Me.txtRgbw10.ReadOnly = True
        Me.txtRgbw10.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw10.TabIndex = 198
        Me.txtRgbw10.Text = "09"
        Me.txtRgbw10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw09
        '
        Me.txtRgbw09.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw09.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw09.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw09.ForeColor = System.Drawing.Color.White
        Me.txtRgbw09.Location = New System.Drawing.Point(19, 85)
        Me.txtRgbw09.MaxLength = 5
        Me.txtRgbw09.Name = "txtRgbw09"
        Me.txtRgbw09.ReadOnly = True
        Me.txtRgbw09.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw09.TabIndex = 197
        Me.txtRgbw09.Text = "08"
        Me.txtRgbw09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw19
        '
        Me.txtRgbw19.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw19.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw19.ForeColor = System.Drawing.Color.White
        Me.txtRgbw19.Location = New System.Drawing.Point(102, 111)
        Me.txtRgbw19.MaxLength = 5
        Me.txtRgbw19.Name = "txtRgbw19"
        Me.txtRgbw19.ReadOnly = True
        Me.txtRgbw19.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw19.TabIndex = 212
        Me.txtRgbw19.Text = "18"
        Me.txtRgbw19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw20
        '
        Me.txtRgbw20.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw20.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw20.ForeColor = System.Drawing.Color.White
        Me.txtRgbw20.Location = New System.Drawing.Point(144, 111)
        Me.txtRgbw20.MaxLength = 5
        Me.txtRgbw20.Name = "txtRgbw20"
        Me.txtRgbw20.ReadOnly = True
        Me.txtRgbw20.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw20.TabIndex = 211
        Me.txtRgbw20.Text = "19"
        Me.txtRgbw20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw21
        '
        Me.txtRgbw21.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw21.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw21.ForeColor = System.Drawing.Color.White
        Me.txtRgbw21.Location = New System.Drawing.Point(186, 111)
        Me.txtRgbw21.MaxLength = 5
        Me.txtRgbw21.Name = "txtRgbw21"
        Me.txtRgbw21.ReadOnly = True
        Me.txtRgbw21.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw21.TabIndex = 210
        Me.txtRgbw21.Text = "20"
        Me.txtRgbw21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw22
        '
        Me.txtRgbw22.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw22.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw22.ForeColor = System.Drawing.Color.White
        Me.txtRgbw22.Location = New System.Drawing.Point(230, 111)
        Me.txtRgbw22.MaxLength = 5
        Me.txtRgbw22.Name = "txtRgbw22"
        Me.txtRgbw22.ReadOnly = True
        Me.txtRgbw22.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw22.TabIndex = 209
        Me.txtRgbw22.Text = "21"
        Me.txtRgbw22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw23
        '
        Me.txtRgbw23.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw23.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw23.ForeColor = System.Drawing.Color.White
        Me.txtRgbw23.Location = New System.Drawing.Point(272, 111)
        Me.txtRgbw23.MaxLength = 5
        Me.txtRgbw23.Name = "txtRgbw23"
        Me.txtRgbw23.ReadOnly = True
        Me.txtRgbw23.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw23.TabIndex = 208
        Me.txtRgbw23.Text = "22"
        Me.txtRgbw23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw24
        '
        Me.txtRgbw24.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw24.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw24.ForeColor = System.Drawing.Color.White
        Me.txtRgbw24.Location = New System.Drawing.Point(314, 111)
        Me.txtRgbw24.MaxLength = 5
        Me.txtRgbw24.Name = "txtRgbw24"
        Me.txtRgbw24.ReadOnly = True
        Me.txtRgbw24.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw24.TabIndex = 207
        Me.txtRgbw24.Text = "23"
        Me.txtRgbw24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw18
        '
        Me.txtRgbw18.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw18.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw18.ForeColor = System.Drawing.Color.White
        Me.txtRgbw18.Location = New System.Drawing.Point(59, 111)
        Me.txtRgbw18.MaxLength = 5
        Me.txtRgbw18.Name = "txtRgbw18"
        Me.txtRgbw18.ReadOnly = True
        Me.txtRgbw18.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw18.TabIndex = 206
        Me.txtRgbw18.Text = "17"
        Me.txtRgbw18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw17
        '
        Me.txtRgbw17.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw17.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw17.ForeColor = System.Drawing.Color.White
        Me.txtRgbw17.Location = New System.Drawing.Point(19, 111)
        Me.txtRgbw17.MaxLength = 5
        Me.txtRgbw17.Name = "txtRgbw17"
        Me.txtRgbw17.ReadOnly = True
        Me.txtRgbw17.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw17.TabIndex = 205
        Me.txtRgbw17.Text = "16"
        Me.txtRgbw17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw27
        '
        Me.txtRgbw27.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw27.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw27.ForeColor = System.Drawing.Color.White
        Me.txtRgbw27.Location = New System.Drawing.Point(102, 137)
        Me.txtRgbw27.MaxLength = 5
        Me.txtRgbw27.Name = "txtRgbw27"
        Me.txtRgbw27.ReadOnly = True
        Me.txtRgbw27.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw27.TabIndex = 220
        Me.txtRgbw27.Text = "26"
        Me.txtRgbw27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw28
        '
        Me.txtRgbw28.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw28.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw28.ForeColor = System.Drawing.Color.White
        Me.txtRgbw28.Location = New System.Drawing.Point(144, 137)
        Me.txtRgbw28.MaxLength = 5
        Me.txtRgbw28.Name = "txtRgbw28"
        Me.txtRgbw28.ReadOnly = True
        Me.txtRgbw28.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw28.TabIndex = 219
        Me.txtRgbw28.Text = "27"
        Me.txtRgbw28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw29
        '
        Me.txtRgbw29.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw29.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw29.ForeColor = System.Drawing.Color.White
        Me.txtRgbw29.Location = New System.Drawing.Point(186, 137)
        Me.txtRgbw29.MaxLength = 5
        Me.txtRgbw29.Name = "txtRgbw29"
        Me.txtRgbw29.ReadOnly = True
        Me.txtRgbw29.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw29.TabIndex = 218
        Me.txtRgbw29.Text = "28"
        Me.txtRgbw29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw30
        '
        Me.txtRgbw30.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw30.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw30.ForeColor = System.Drawing.Color.White
        Me.txtRgbw30.Location = New System.Drawing.Point(230, 137)
        Me.txtRgbw30.MaxLength = 5
        Me.txtRgbw30.Name = "txtRgbw30"
        Me.txtRgbw30.ReadOnly = True
        Me.txtRgbw30.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw30.TabIndex = 217
        Me.txtRgbw30.Text = "29"
        Me.txtRgbw30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw31
        '
        Me.txtRgbw31.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw31.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw31.ForeColor = System.Drawing.Color.White
        Me.txtRgbw31.Location = New System.Drawing.Point(272, 137)
        Me.txtRgbw31.MaxLength = 5
        Me.txtRgbw31.Name = "txtRgbw31"
        Me.txtRgbw31.ReadOnly = True
        Me.txtRgbw31.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw31.TabIndex = 216
        Me.txtRgbw31.Text = "30"
        Me.txtRgbw31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw32
        '
        Me.txtRgbw32.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw32.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw32.ForeColor = System.Drawing.Color.White
        Me.txtRgbw32.Location = New System.Drawing.Point(314, 137)
        Me.txtRgbw32.MaxLength = 5
        Me.txtRgbw32.Name = "txtRgbw32"
        Me.txtRgbw32.ReadOnly = True
        Me.txtRgbw32.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw32.TabIndex = 215
        Me.txtRgbw32.Text = "31"
        Me.txtRgbw32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw26
        '
        Me.txtRgbw26.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw26.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw26.ForeColor = System.Drawing.Color.White
        Me.txtRgbw26.Location = New System.Drawing.Point(59, 137)
        Me.txtRgbw26.MaxLength = 5
        Me.txtRgbw26.Name = "txtRgbw26"
        Me.txtRgbw26.ReadOnly = True
        Me.txtRgbw26.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw26.TabIndex = 214
        Me.txtRgbw26.Text = "25"
        Me.txtRgbw26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw25
        '
        Me.txtRgbw25.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw25.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw25.ForeColor = System.Drawing.Color.White
        Me.txtRgbw25.Location = New System.Drawing.Point(19, 137)
        Me.txtRgbw25.MaxLength = 5
        Me.txtRgbw25.Name = "txtRgbw25"
        Me.txtRgbw25.ReadOnly = True
        Me.txtRgbw25.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw25.TabIndex = 213
        Me.txtRgbw25.Text = "24"
        Me.txtRgbw25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw35
        '
        Me.txtRgbw35.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw35.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw35.ForeColor = System.Drawing.Color.White
        Me.txtRgbw35.Location = New System.Drawing.Point(102, 162)
        Me.txtRgbw35.MaxLength = 5
        Me.txtRgbw35.Name = "txtRgbw35"
        Me.txtRgbw35.ReadOnly = True
        Me.txtRgbw35.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw35.TabIndex = 228
        Me.txtRgbw35.Text = "34"
        Me.txtRgbw35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw36
        '
        Me.txtRgbw36.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw36.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw36.ForeColor = System.Drawing.Color.White
        Me.txtRgbw36.Location = New System.Drawing.Point(144, 162)
        Me.txtRgbw36.MaxLength = 5
        Me.txtRgbw36.Name = "txtRgbw36"
        Me.txtRgbw36.ReadOnly = True
        Me.txtRgbw36.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw36.TabIndex = 227
        Me.txtRgbw36.Text = "35"
        Me.txtRgbw36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw37
        '
        Me.txtRgbw37.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw37.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw37.ForeColor = System.Drawing.Color.White
        Me.txtRgbw37.Location = New System.Drawing.Point(186, 162)
        Me.txtRgbw37.MaxLength = 5
        Me.txtRgbw37.Name = "txtRgbw37"
        Me.txtRgbw37.ReadOnly = True
        Me.txtRgbw37.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw37.TabIndex = 226
        Me.txtRgbw37.Text = "36"
        Me.txtRgbw37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw38
        '
        Me.txtRgbw38.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw38.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw38.ForeColor = System.Drawing.Color.White
        Me.txtRgbw38.Location = New System.Drawing.Point(230, 162)
        Me.txtRgbw38.MaxLength = 5
        Me.txtRgbw38.Name = "txtRgbw38"
        Me.txtRgbw38.ReadOnly = True
        Me.txtRgbw38.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw38.TabIndex = 225
        Me.txtRgbw38.Text = "37"
        Me.txtRgbw38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw39
        '
        Me.txtRgbw39.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw39.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw39.ForeColor = System.Drawing.Color.White
        Me.txtRgbw39.Location = New System.Drawing.Point(272, 162)
        Me.txtRgbw39.MaxLength = 5
        Me.txtRgbw39.Name = "txtRgbw39"
        Me.txtRgbw39.ReadOnly = True
        Me.txtRgbw39.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw39.TabIndex = 224
        Me.txtRgbw39.Text = "38"
        Me.txtRgbw39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw40
        '
        Me.txtRgbw40.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw40.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw40.ForeColor = System.Drawing.Color.White
        Me.txtRgbw40.Location = New System.Drawing.Point(314, 162)
        Me.txtRgbw40.MaxLength = 5
        Me.txtRgbw40.Name = "txtRgbw40"
        Me.txtRgbw40.ReadOnly = True
        Me.txtRgbw40.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw40.TabIndex = 223
        Me.txtRgbw40.Text = "39"
        Me.txtRgbw40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw34
        '
        Me.txtRgbw34.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw34.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw34.ForeColor = System.Drawing.Color.White
        Me.txtRgbw34.Location = New System.Drawing.Point(59, 162)
        Me.txtRgbw34.MaxLength = 5
        Me.txtRgbw34.Name = "txtRgbw34"
        Me.txtRgbw34.ReadOnly = True
        Me.txtRgbw34.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw34.TabIndex = 222
        Me.txtRgbw34.Text = "33"
        Me.txtRgbw34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw33
        '
        Me.txtRgbw33.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw33.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw33.ForeColor = System.Drawing.Color.White
        Me.txtRgbw33.Location = New System.Drawing.Point(19, 162)
        Me.txtRgbw33.MaxLength = 5
        Me.txtRgbw33.Name = "txtRgbw33"
        Me.txtRgbw33.ReadOnly = True
        Me.txtRgbw33.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw33.TabIndex = 221
        Me.txtRgbw33.Text = "32"
        Me.txtRgbw33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw43
        '
        Me.txtRgbw43.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw43.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw43.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw43.ForeColor = System.Drawing.Color.White
        Me.txtRgbw43.Location = New System.Drawing.Point(102, 189)
        Me.txtRgbw43.MaxLength = 5
        Me.txtRgbw43.Name = "txtRgbw43"
        Me.txtRgbw43.ReadOnly = True
        Me.txtRgbw43.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw43.TabIndex = 236
        Me.txtRgbw43.Text = "42"
        Me.txtRgbw43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw44
        '
        Me.txtRgbw44.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw44.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw44.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw44.ForeColor = System.Drawing.Color.White
        Me.txtRgbw44.Location = New System.Drawing.Point(144, 189)
        Me.txtRgbw44.MaxLength = 5
        Me.txtRgbw44.Name = "txtRgbw44"
        Me.txtRgbw44.ReadOnly = True
        Me.txtRgbw44.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw44.TabIndex = 235
        Me.txtRgbw44.Text = "43"
        Me.txtRgbw44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw45
        '
        Me.txtRgbw45.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw45.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw45.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw45.ForeColor = System.Drawing.Color.White
        Me.txtRgbw45.Location = New System.Drawing.Point(186, 189)
        Me.txtRgbw45.MaxLength = 5
        Me.txtRgbw45.Name = "txtRgbw45"
        Me.txtRgbw45.ReadOnly = True
        Me.txtRgbw45.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw45.TabIndex = 234
        Me.txtRgbw45.Text = "44"
        Me.txtRgbw45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw46
        '
        Me.txtRgbw46.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw46.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw46.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw46.ForeColor = System.Drawing.Color.White
        Me.txtRgbw46.Location = New System.Drawing.Point(230, 189)
        Me.txtRgbw46.MaxLength = 5
        Me.txtRgbw46.Name = "txtRgbw46"
        Me.txtRgbw46.ReadOnly = True
        Me.txtRgbw46.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw46.TabIndex = 233
        Me.txtRgbw46.Text = "45"
        Me.txtRgbw46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw47
        '
        Me.txtRgbw47.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw47.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw47.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw47.ForeColor = System.Drawing.Color.White
        Me.txtRgbw47.Location = New System.Drawing.Point(272, 189)
        Me.txtRgbw47.MaxLength = 5
        Me.txtRgbw47.Name = "txtRgbw47"
        Me.txtRgbw47.ReadOnly = True
        Me.txtRgbw47.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw47.TabIndex = 232
        Me.txtRgbw47.Text = "46"
        Me.txtRgbw47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw48
        '
        Me.txtRgbw48.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw48.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw48.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw48.ForeColor = System.Drawing.Color.White
        Me.txtRgbw48.Location = New System.Drawing.Point(314, 189)
        Me.txtRgbw48.MaxLength = 5
        Me.txtRgbw48.Name = "txtRgbw48"
        Me.txtRgbw48.ReadOnly = True
        Me.txtRgbw48.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw48.TabIndex = 231
        Me.txtRgbw48.Text = "47"
        Me.txtRgbw48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw42
        '
        Me.txtRgbw42.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw42.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw42.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw42.ForeColor = System.Drawing.Color.White
        Me.txtRgbw42.Location = New System.Drawing.Point(59, 189)
        Me.txtRgbw42.MaxLength = 5
        Me.txtRgbw42.Name = "txtRgbw42"
        Me.txtRgbw42.ReadOnly = True
        Me.txtRgbw42.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw42.TabIndex = 230
        Me.txtRgbw42.Text = "41"
        Me.txtRgbw42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw41
        '
        Me.txtRgbw41.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw41.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw41.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw41.ForeColor = System.Drawing.Color.White
        Me.txtRgbw41.Location = New System.Drawing.Point(19, 189)
        Me.txtRgbw41.MaxLength = 5
        Me.txtRgbw41.Name = "txtRgbw41"
        Me.txtRgbw41.ReadOnly = True
        Me.txtRgbw41.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw41.TabIndex = 229
        Me.txtRgbw41.Text = "40"
        Me.txtRgbw41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw59
        '
        Me.txtRgbw59.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw59.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw59.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw59.ForeColor = System.Drawing.Color.White
        Me.txtRgbw59.Location = New System.Drawing.Point(102, 244)
        Me.txtRgbw59.MaxLength = 5
        Me.txtRgbw59.Name = "txtRgbw59"
        Me.txtRgbw59.ReadOnly = True
        Me.txtRgbw59.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw59.TabIndex = 252
        Me.txtRgbw59.Text = "58"
        Me.txtRgbw59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw60
        '
        Me.txtRgbw60.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw60.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw60.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw60.ForeColor = System.Drawing.Color.White
        Me.txtRgbw60.Location = New System.Drawing.Point(144, 244)
        Me.txtRgbw60.MaxLength = 5
        Me.txtRgbw60.Name = "txtRgbw60"
        Me.txtRgbw60.ReadOnly = True
        Me.txtRgbw60.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw60.TabIndex = 251
        Me.txtRgbw60.Text = "59"
        Me.txtRgbw60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw61
        '
        Me.txtRgbw61.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw61.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw61.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw61.ForeColor = System.Drawing.Color.White
        Me.txtRgbw61.Location = New System.Drawing.Point(186, 244)
        Me.txtRgbw61.MaxLength = 5
        Me.txtRgbw61.Name = "txtRgbw61"
        Me.txtRgbw61.ReadOnly = True
        Me.txtRgbw61.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw61.TabIndex = 250
        Me.txtRgbw61.Text = "60"
        Me.txtRgbw61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw62
        '
        Me.txtRgbw62.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw62.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw62.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw62.ForeColor = System.Drawing.Color.White
        Me.txtRgbw62.Location = New System.Drawing.Point(230, 244)
        Me.txtRgbw62.MaxLength = 5
        Me.txtRgbw62.Name = "txtRgbw62"
        Me.txtRgbw62.ReadOnly = True
        Me.txtRgbw62.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw62.TabIndex = 249
        Me.txtRgbw62.Text = "61"
        Me.txtRgbw62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw63
        '
        Me.txtRgbw63.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw63.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw63.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw63.ForeColor = System.Drawing.Color.White
        Me.txtRgbw63.Location = New System.Drawing.Point(272, 244)
        Me.txtRgbw63.MaxLength = 5
        Me.txtRgbw63.Name = "txtRgbw63"
        Me.txtRgbw63.ReadOnly = True
        Me.txtRgbw63.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw63.TabIndex = 248
        Me.txtRgbw63.Text = "62"
        Me.txtRgbw63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw64
        '
        Me.txtRgbw64.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw64.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw64.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw64.ForeColor = System.Drawing.Color.White
        Me.txtRgbw64.Location = New System.Drawing.Point(314, 244)
        Me.txtRgbw64.MaxLength = 5
        Me.txtRgbw64.Name = "txtRgbw64"
        Me.txtRgbw64.ReadOnly = True
        Me.txtRgbw64.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw64.TabIndex = 247
        Me.txtRgbw64.Text = "63"
        Me.txtRgbw64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw58
        '
        Me.txtRgbw58.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw58.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw58.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw58.ForeColor = System.Drawing.Color.White
        Me.txtRgbw58.Location = New System.Drawing.Point(59, 244)
        Me.txtRgbw58.MaxLength = 5
        Me.txtRgbw58.Name = "txtRgbw58"
        Me.txtRgbw58.ReadOnly = True
        Me.txtRgbw58.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw58.TabIndex = 246
        Me.txtRgbw58.Text = "57"
        Me.txtRgbw58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw57
        '
        Me.txtRgbw57.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw57.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw57.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw57.ForeColor = System.Drawing.Color.White
        Me.txtRgbw57.Location = New System.Drawing.Point(19, 244)
        Me.txtRgbw57.MaxLength = 5
        Me.txtRgbw57.Name = "txtRgbw57"
        Me.txtRgbw57.ReadOnly = True
        Me.txtRgbw57.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw57.TabIndex = 245
        Me.txtRgbw57.Text = "56"
        Me.txtRgbw57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw51
        '
        Me.txtRgbw51.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw51.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw51.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw51.ForeColor = System.Drawing.Color.White
        Me.txtRgbw51.Location = New System.Drawing.Point(102, 217)
        Me.txtRgbw51.MaxLength = 5
        Me.txtRgbw51.Name = "txtRgbw51"
        Me.txtRgbw51.ReadOnly = True
        Me.txtRgbw51.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw51.TabIndex = 244
        Me.txtRgbw51.Text = "50"
        Me.txtRgbw51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw52
        '
        Me.txtRgbw52.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw52.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw52.ForeColor = System.Drawing.Color.White
        Me.txtRgbw52.Location = New System.Drawing.Point(144, 217)
        Me.txtRgbw52.MaxLength = 5
        Me.txtRgbw52.Name = "txtRgbw52"
        Me.txtRgbw52.ReadOnly = True
        Me.txtRgbw52.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw52.TabIndex = 243
        Me.txtRgbw52.Text = "51"
        Me.txtRgbw52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw53
        '
        Me.txtRgbw53.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw53.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw53.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw53.ForeColor = System.Drawing.Color.White
        Me.txtRgbw53.Location = New System.Drawing.Point(186, 217)
        Me.txtRgbw53.MaxLength = 5
        Me.txtRgbw53.Name = "txtRgbw53"
        Me.txtRgbw53.ReadOnly = True
        Me.txtRgbw53.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw53.TabIndex = 242
        Me.txtRgbw53.Text = "52"
        Me.txtRgbw53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw54
        '
        Me.txtRgbw54.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw54.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw54.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw54.ForeColor = System.Drawing.Color.White
        Me.txtRgbw54.Location = New System.Drawing.Point(230, 217)
        Me.txtRgbw54.MaxLength = 5
        Me.txtRgbw54.Name = "txtRgbw54"
        Me.txtRgbw54.ReadOnly = True
        Me.txtRgbw54.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw54.TabIndex = 241
        Me.txtRgbw54.Text = "53"
        Me.txtRgbw54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw55
        '
        Me.txtRgbw55.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw55.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw55.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw55.ForeColor = System.Drawing.Color.White
        Me.txtRgbw55.Location = New System.Drawing.Point(272, 217)
        Me.txtRgbw55.MaxLength = 5
        Me.txtRgbw55.Name = "txtRgbw55"
        Me.txtRgbw55.ReadOnly = True
        Me.txtRgbw55.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw55.TabIndex = 240
        Me.txtRgbw55.Text = "54"
        Me.txtRgbw55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw56
        '
        Me.txtRgbw56.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw56.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw56.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw56.ForeColor = System.Drawing.Color.White
        Me.txtRgbw56.Location = New System.Drawing.Point(314, 217)
        Me.txtRgbw56.MaxLength = 5
        Me.txtRgbw56.Name = "txtRgbw56"
        Me.txtRgbw56.ReadOnly = True
        Me.txtRgbw56.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw56.TabIndex = 239
        Me.txtRgbw56.Text = "55"
        Me.txtRgbw56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw50
        '
        Me.txtRgbw50.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw50.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw50.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw50.ForeColor = System.Drawing.Color.White
        Me.txtRgbw50.Location = New System.Drawing.Point(59, 217)
        Me.txtRgbw50.MaxLength = 5
        Me.txtRgbw50.Name = "txtRgbw50"
        Me.txtRgbw50.ReadOnly = True
        Me.txtRgbw50.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw50.TabIndex = 238
        Me.txtRgbw50.Text = "49"
        Me.txtRgbw50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRgbw49
        '
        Me.txtRgbw49.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRgbw49.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRgbw49.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRgbw49.ForeColor = System.Drawing.Color.White
        Me.txtRgbw49.Location = New System.Drawing.Point(19, 217)
        Me.txtRgbw49.MaxLength = 5
        Me.txtRgbw49.Name = "txtRgbw49"
        Me.txtRgbw49.ReadOnly = True
        Me.txtRgbw49.Size = New System.Drawing.Size(46, 32)
        Me.txtRgbw49.TabIndex = 237
        Me.txtRgbw49.Text = "48"
        Me.txtRgbw49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnReloadDimConf
        '
        Me.btnReloadDimConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnReloadDimConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReloadDimConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReloadDimConf.ForeColor = System.Drawing.Color.Lime
        Me.btnReloadDimConf.Image = CType(resources.GetObject("btnReloadDimConf.Image"), System.Drawing.Image)
        Me.btnReloadDimConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReloadDimConf.Location = New System.Drawing.Point(388, 154)
        Me.btnReloadDimConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReloadDimConf.Name = "btnReloadDimConf"
        Me.btnReloadDimConf.Size = New System.Drawing.Size(192, 91)
        Me.btnReloadDimConf.TabIndex = 255
        Me.btnReloadDimConf.Text = "Ricarica configurazione Dimmer"
        Me.btnReloadDimConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReloadDimConf.UseVisualStyleBackColor = False
        '
        'btnUpdateDimConf
        '
        Me.btnUpdateDimConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnUpdateDimConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateDimConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateDimConf.ForeColor = System.Drawing.Color.Red
        Me.btnUpdateDimConf.Image = CType(resources.GetObject("btnUpdateDimConf.Image"), System.Drawing.Image)
        Me.btnUpdateDimConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdateDimConf.Location = New System.Drawing.Point(603, 154)
        Me.btnUpdateDimConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateDimConf.Name = "btnUpdateDimConf"
        Me.btnUpdateDimConf.Size = New System.Drawing.Size(192, 91)
        Me.btnUpdateDimConf.TabIndex = 256
        Me.btnUpdateDimConf.Text = "Aggiorna configurazione Dimmer"
        Me.btnUpdateDimConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdateDimConf.UseVisualStyleBackColor = False
        '
        'lblDimmerGestTitle
        '
        Me.lblDimmerGestTitle.BackColor = System.Drawing.Color.Black
        Me.lblDimmerGestTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerGestTitle.ForeColor = System.Drawing.Color.White
        Me.lblDimmerGestTitle.Location = New System.Drawing.Point(15, 9)
        Me.lblDimmerGestTitle.Name = "lblDimmerGestTitle"
        Me.lblDimmerGestTitle.Size = New System.Drawing.Size(345, 35)
        Me.lblDimmerGestTitle.TabIndex = 257
        Me.lblDimmerGestTitle.Text = "Indirizzi driver DALI"
        Me.lblDimmerGestTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDimmerLegend1
        '
        Me.lblDimmerLegend1.BackColor = System.Drawing.Color.Black
        Me.lblDimmerLegend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblDimmerLegend1.ForeColor = System.Drawing.Color.White
        Me.lblDimmerLegend1.Location = New System.Drawing.Point(426, 26)
        Me.lblDimmerLegend1.Name = "lblDimmerLegend1"
        Me.lblDimmerLegend1.Size = New System.Drawing.Size(275, 18)
        Me.lblDimmerLegend1.TabIndex = 258
        Me.lblDimmerLegend1.Text = "Dimmer monocolore o luce ON/OFF"
        Me.lblDimmerLegend1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDimmerLegend2
        '
        Me.lblDimmerLegend2.BackColor = System.Drawing.Color.Black
        Me.lblDimmerLegend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblDimmerLegend2.ForeColor = System.Drawing.Color.White
        Me.lblDimmerLegend2.Location = New System.Drawing.Point(426, 79)
        Me.lblDimmerLegend2.Name = "lblDimmerLegend2"
        Me.lblDimmerLegend2.Size = New System.Drawing.Size(186, 18)
        Me.lblDimmerLegend2.TabIndex = 259
        Me.lblDimmerLegend2.Text = "Dimmer RGBW"
        Me.lblDimmerLegend2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDALIdimmerExit
        '
        Me.btnDALIdimmerExit.BackColor = System.Drawing.Color.Black
        Me.btnDALIdimmerExit.BackgroundImage = CType(resources.GetObject("btnDALIdimmerExit.BackgroundImage"), System.Drawing.Image)
        Me.btnDALIdimmerExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDALIdimmerExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDALIdimmerExit.FlatAppearance.BorderSize = 0
        Me.btnDALIdimmerExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIdimmerExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIdimmerExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDALIdimmerExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDALIdimmerExit.Location = New System.Drawing.Point(750, 318)
        Me.btnDALIdimmerExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDALIdimmerExit.Name = "btnDALIdimmerExit"
        Me.btnDALIdimmerExit.Size = New System.Drawing.Size(48, 48)
        Me.btnDALIdimmerExit.TabIndex = 253
        Me.btnDALIdimmerExit.UseVisualStyleBackColor = False
        '
        'lblDimmerPage
        '
        Me.lblDimmerPage.BackColor = System.Drawing.Color.Blue
        Me.lblDimmerPage.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerPage.ForeColor = System.Drawing.Color.Yellow
        Me.lblDimmerPage.Location = New System.Drawing.Point(15, 325)
        Me.lblDimmerPage.Name = "lblDimmerPage"
        Me.lblDimmerPage.Size = New System.Drawing.Size(728, 35)
        Me.lblDimmerPage.TabIndex = 254
        Me.lblDimmerPage.Text = "Gestione dimmer RGBW DALI"
        Me.lblDimmerPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDALIdimmerMessage
        '
        Me.lblDALIdimmerMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblDALIdimmerMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDALIdimmerMessage.ForeColor = System.Drawing.Color.Yellow
        Me.lblDALIdimmerMessage.Location = New System.Drawing.Point(19, 298)
        Me.lblDALIdimmerMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDALIdimmerMessage.Name = "lblDALIdimmerMessage"
        Me.lblDALIdimmerMessage.Size = New System.Drawing.Size(724, 18)
        Me.lblDALIdimmerMessage.TabIndex = 260
        Me.lblDALIdimmerMessage.Text = "XXXXX"
        Me.lblDALIdimmerMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = My.Resources.Resources.RGBW_symbol
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(706, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 81)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 262
        Me.PictureBox1.TabStop = False
        '
        'frmDALIdimmerRGBW
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(811, 367)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblDALIdimmerMessage)
        Me.Controls.Add(Me.lblDimmerLegend2)
        Me.Controls.Add(Me.lblDimmerLegend1)
        Me.Controls.Add(Me.lblDimmerGestTitle)
        Me.Controls.Add(Me.btnUpdateDimConf)
        Me.Controls.Add(Me.btnReloadDimConf)
        Me.Controls.Add(Me.lblDimmerPage)
        Me.Controls.Add(Me.btnDALIdimmerExit)
        Me.Controls.Add(Me.txtRgbw59)
        Me.Controls.Add(Me.txtRgbw60)
        Me.Controls.Add(Me.txtRgbw61)
        Me.Controls.Add(Me.txtRgbw62)
        Me.Controls.Add(Me.txtRgbw63)
        Me.Controls.Add(Me.txtRgbw64)
        Me.Controls.Add(Me.txtRgbw58)
        Me.Controls.Add(Me.txtRgbw57)
        Me.Controls.Add(Me.txtRgbw51)
        Me.Controls.Add(Me.txtRgbw52)
        Me.Controls.Add(Me.txtRgbw53)
        Me.Controls.Add(Me.txtRgbw54)
        Me.Controls.Add(Me.txtRgbw55)
        Me.Controls.Add(Me.txtRgbw56)
        Me.Controls.Add(Me.txtRgbw50)
        Me.Controls.Add(Me.txtRgbw49)
        Me.Controls.Add(Me.txtRgbw43)
        Me.Controls.Add(Me.txtRgbw44)
        Me.Controls.Add(Me.txtRgbw45)
        Me.Controls.Add(Me.txtRgbw46)
        Me.Controls.Add(Me.txtRgbw47)
        Me.Controls.Add(Me.txtRgbw48)
        Me.Controls.Add(Me.txtRgbw42)
        Me.Controls.Add(Me.txtRgbw41)
        Me.Controls.Add(Me.txtRgbw35)
        Me.Controls.Add(Me.txtRgbw36)
        Me.Controls.Add(Me.txtRgbw37)
        Me.Controls.Add(Me.txtRgbw38)
        Me.Controls.Add(Me.txtRgbw39)
        Me.Controls.Add(Me.txtRgbw40)
        Me.Controls.Add(Me.txtRgbw34)
        Me.Controls.Add(Me.txtRgbw33)
        Me.Controls.Add(Me.txtRgbw27)
        Me.Controls.Add(Me.txtRgbw28)
        Me.Controls.Add(Me.txtRgbw29)
        Me.Controls.Add(Me.txtRgbw30)
        Me.Controls.Add(Me.txtRgbw31)
        Me.Controls.Add(Me.txtRgbw32)
        Me.Controls.Add(Me.txtRgbw26)
        Me.Controls.Add(Me.txtRgbw25)
        Me.Controls.Add(Me.txtRgbw19)
        Me.Controls.Add(Me.txtRgbw20)
        Me.Controls.Add(Me.txtRgbw21)
        Me.Controls.Add(Me.txtRgbw22)
        Me.Controls.Add(Me.txtRgbw23)
        Me.Controls.Add(Me.txtRgbw24)
        Me.Controls.Add(Me.txtRgbw18)
        Me.Controls.Add(Me.txtRgbw17)
        Me.Controls.Add(Me.txtRgbw11)
        Me.Controls.Add(Me.txtRgbw12)
        Me.Controls.Add(Me.txtRgbw13)
        Me.Controls.Add(Me.txtRgbw14)
        Me.Controls.Add(Me.txtRgbw15)
        Me.Controls.Add(Me.txtRgbw16)
        Me.Controls.Add(Me.txtRgbw10)
        Me.Controls.Add(Me.txtRgbw09)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.txtRgbw03)
        Me.Controls.Add(Me.txtRgbw04)
        Me.Controls.Add(Me.txtRgbw05)
        Me.Controls.Add(Me.txtRgbw06)
        Me.Controls.Add(Me.txtRgbw07)
        Me.Controls.Add(Me.txtRgbw08)
        Me.Controls.Add(Me.txtRgbw02)
        Me.Controls.Add(Me.txtRgbw01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(813, 342)
        Me.Name = "frmDALIdimmerRGBW"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fde Rate gruppi  DALI"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRgbw03 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw04 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw05 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw06 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw07 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw08 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw02 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw11 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw12 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw13 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw14 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw15 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw16 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw10 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw09 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw19 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw20 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw21 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw22 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw23 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw24 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw18 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw17 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw27 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw28 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw29 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw30 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw31 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw32 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw26 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw25 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw35 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw36 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw37 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw38 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw39 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw40 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw34 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw33 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw43 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw44 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw45 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw46 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw47 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw48 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw42 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw41 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw59 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw60 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw61 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw62 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw63 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw64 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw58 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw57 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw51 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw52 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw53 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw54 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw55 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw56 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw50 As System.Windows.Forms.TextBox
    Friend WithEvents txtRgbw49 As System.Windows.Forms.TextBox
    Friend WithEvents btnReloadDimConf As System.Windows.Forms.Button
    Friend WithEvents btnUpdateDimConf As System.Windows.Forms.Button
    Friend WithEvents lblDimmerGestTitle As System.Windows.Forms.Label
    Friend WithEvents lblDimmerLegend1 As System.Windows.Forms.Label
    Friend WithEvents lblDimmerLegend2 As System.Windows.Forms.Label
    Friend WithEvents btnDALIdimmerExit As System.Windows.Forms.Button
    Friend WithEvents lblDimmerPage As System.Windows.Forms.Label
    Friend WithEvents lblDALIdimmerMessage As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
