<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoutine
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRoutine))
        Me.grpRoutineDevInfo = New System.Windows.Forms.GroupBox()
        Me.lblRoutineUidValue = New System.Windows.Forms.Label()
        Me.lblRoutineAveAddressValue = New System.Windows.Forms.Label()
        Me.lblRoutineUabcValue = New System.Windows.Forms.Label()
        Me.lblRoutineUidTitle = New System.Windows.Forms.Label()
        Me.lblRoutineAveAddressTitle = New System.Windows.Forms.Label()
        Me.lblRoutineUabcTitle = New System.Windows.Forms.Label()
        Me.grpRoutineMap = New System.Windows.Forms.GroupBox()
        Me.cmbRoutineMapElement16 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElement8 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElement10 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElement2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElement9 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement11 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement12 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement15 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement13 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement14 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElement1 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement3 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement4 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement7 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement5 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapElement6 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grpRoutineCommand = New System.Windows.Forms.GroupBox()
        Me.cmbRoutineCommandIdx = New System.Windows.Forms.ComboBox()
        Me.btnRoutineInfoDataReq = New System.Windows.Forms.Button()
        Me.btnRoutineCommand = New System.Windows.Forms.Button()
        Me.btnRoutinePageExit = New System.Windows.Forms.Button()
        Me.lblRoutineProgResult = New System.Windows.Forms.Label()
        Me.grpRoutine = New System.Windows.Forms.GroupBox()
        Me.grpSceneComandatelblF4_4425053STW = New System.Windows.Forms.GroupBox()
        Me.lblActionF4_4425053STW = New System.Windows.Forms.Label()
        Me.lblAdrF4_4425053STW = New System.Windows.Forms.Label()
        Me.cmbRoutineMapActionDownF4 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapActionUpF4 = New System.Windows.Forms.ComboBox()
        Me.cmbRoutineMapAddrDownF4 = New System.Windows.Forms.ComboBox()
        Me.lblDownF4_4425053STW = New System.Windows.Forms.Label()
        Me.cmbRoutineMapAddrUpF4 = New System.Windows.Forms.ComboBox()
        Me.lblUpF4_4425053STW = New System.Windows.Forms.Label()
        Me.grpSceneComandatelblF3_4425053STW = New System.Windows.Forms.GroupBox()
        Me.cmbRoutineMapElementDownF3 = New System.Windows.Forms.ComboBox()
        Me.lblDownF3_4425053STW = New System.Windows.Forms.Label()
        Me.cmbRoutineMapElementUpF3 = New System.Windows.Forms.ComboBox()
        Me.lblUpF3_4425053STW = New System.Windows.Forms.Label()
        Me.grpRoutineDevInfo.SuspendLayout()
        Me.grpRoutineMap.SuspendLayout()
        Me.grpRoutineCommand.SuspendLayout()
        Me.grpRoutine.SuspendLayout()
        Me.grpSceneComandatelblF4_4425053STW.SuspendLayout()
        Me.grpSceneComandatelblF3_4425053STW.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRoutineDevInfo
        '
        Me.grpRoutineDevInfo.BackColor = System.Drawing.Color.Transparent
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineUidValue)
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineAveAddressValue)
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineUabcValue)
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineUidTitle)
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineAveAddressTitle)
        Me.grpRoutineDevInfo.Controls.Add(Me.lblRoutineUabcTitle)
        Me.grpRoutineDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRoutineDevInfo.ForeColor = System.Drawing.Color.White
        Me.grpRoutineDevInfo.Location = New System.Drawing.Point(8, 105)
        Me.grpRoutineDevInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRoutineDevInfo.Name = "grpRoutineDevInfo"
        Me.grpRoutineDevInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grpRoutineDevInfo.Size = New System.Drawing.Size(157, 211)
        Me.grpRoutineDevInfo.TabIndex = 37
        Me.grpRoutineDevInfo.TabStop = False
        Me.grpRoutineDevInfo.Text = "Informazioni dispositivo"
        '
        'lblRoutineUidValue
        '
        Me.lblRoutineUidValue.AutoSize = True
        Me.lblRoutineUidValue.Location = New System.Drawing.Point(12, 148)
        Me.lblRoutineUidValue.Name = "lblRoutineUidValue"
        Me.lblRoutineUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lblRoutineUidValue.TabIndex = 5
        Me.lblRoutineUidValue.Text = "UID"
        Me.lblRoutineUidValue.Visible = False
        '
        'lblRoutineAveAddressValue
        '
        Me.lblRoutineAveAddressValue.AutoSize = True
        Me.lblRoutineAveAddressValue.Location = New System.Drawing.Point(9, 103)
        Me.lblRoutineAveAddressValue.Name = "lblRoutineAveAddressValue"
        Me.lblRoutineAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lblRoutineAveAddressValue.TabIndex = 4
        Me.lblRoutineAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lblRoutineUabcValue
        '
        Me.lblRoutineUabcValue.AutoSize = True
        Me.lblRoutineUabcValue.Location = New System.Drawing.Point(8, 58)
        Me.lblRoutineUabcValue.Name = "lblRoutineUabcValue"
        Me.lblRoutineUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lblRoutineUabcValue.TabIndex = 3
        Me.lblRoutineUabcValue.Text = "UABC"
        '
        'lblRoutineUidTitle
        '
        Me.lblRoutineUidTitle.AutoSize = True
        Me.lblRoutineUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblRoutineUidTitle.Location = New System.Drawing.Point(12, 132)
        Me.lblRoutineUidTitle.Name = "lblRoutineUidTitle"
        Me.lblRoutineUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lblRoutineUidTitle.TabIndex = 2
        Me.lblRoutineUidTitle.Text = "UID:"
        Me.lblRoutineUidTitle.Visible = False
        '
        'lblRoutineAveAddressTitle
        '
        Me.lblRoutineAveAddressTitle.AutoSize = True
        Me.lblRoutineAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblRoutineAveAddressTitle.Location = New System.Drawing.Point(8, 86)
        Me.lblRoutineAveAddressTitle.Name = "lblRoutineAveAddressTitle"
        Me.lblRoutineAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lblRoutineAveAddressTitle.TabIndex = 1
        Me.lblRoutineAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lblRoutineUabcTitle
        '
        Me.lblRoutineUabcTitle.AutoSize = True
        Me.lblRoutineUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblRoutineUabcTitle.Location = New System.Drawing.Point(8, 42)
        Me.lblRoutineUabcTitle.Name = "lblRoutineUabcTitle"
        Me.lblRoutineUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lblRoutineUabcTitle.TabIndex = 0
        Me.lblRoutineUabcTitle.Text = "UABC:"
        '
        'grpRoutineMap
        '
        Me.grpRoutineMap.BackColor = System.Drawing.Color.Transparent
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement16)
        Me.grpRoutineMap.Controls.Add(Me.Label15)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement8)
        Me.grpRoutineMap.Controls.Add(Me.Label16)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement10)
        Me.grpRoutineMap.Controls.Add(Me.Label13)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement2)
        Me.grpRoutineMap.Controls.Add(Me.Label14)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement9)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement11)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement12)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement15)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement13)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement14)
        Me.grpRoutineMap.Controls.Add(Me.Label1)
        Me.grpRoutineMap.Controls.Add(Me.Label2)
        Me.grpRoutineMap.Controls.Add(Me.Label3)
        Me.grpRoutineMap.Controls.Add(Me.Label4)
        Me.grpRoutineMap.Controls.Add(Me.Label7)
        Me.grpRoutineMap.Controls.Add(Me.Label8)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement1)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement3)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement4)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement7)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement5)
        Me.grpRoutineMap.Controls.Add(Me.cmbRoutineMapElement6)
        Me.grpRoutineMap.Controls.Add(Me.Label5)
        Me.grpRoutineMap.Controls.Add(Me.Label6)
        Me.grpRoutineMap.Controls.Add(Me.Label9)
        Me.grpRoutineMap.Controls.Add(Me.Label10)
        Me.grpRoutineMap.Controls.Add(Me.Label11)
        Me.grpRoutineMap.Controls.Add(Me.Label12)
        Me.grpRoutineMap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRoutineMap.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpRoutineMap.Location = New System.Drawing.Point(173, 30)
        Me.grpRoutineMap.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRoutineMap.Name = "grpRoutineMap"
        Me.grpRoutineMap.Padding = New System.Windows.Forms.Padding(4)
        Me.grpRoutineMap.Size = New System.Drawing.Size(622, 286)
        Me.grpRoutineMap.TabIndex = 12
        Me.grpRoutineMap.TabStop = False
        Me.grpRoutineMap.Text = "Routine eseguibili su dispositivo"
        '
        'cmbRoutineMapElement16
        '
        Me.cmbRoutineMapElement16.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement16.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement16.FormattingEnabled = True
        Me.cmbRoutineMapElement16.Location = New System.Drawing.Point(343, 255)
        Me.cmbRoutineMapElement16.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement16.Name = "cmbRoutineMapElement16"
        Me.cmbRoutineMapElement16.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement16.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label15.Location = New System.Drawing.Point(315, 259)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 15)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "16"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElement8
        '
        Me.cmbRoutineMapElement8.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement8.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement8.FormattingEnabled = True
        Me.cmbRoutineMapElement8.Location = New System.Drawing.Point(26, 255)
        Me.cmbRoutineMapElement8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement8.Name = "cmbRoutineMapElement8"
        Me.cmbRoutineMapElement8.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement8.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.Location = New System.Drawing.Point(8, 259)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 15)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElement10
        '
        Me.cmbRoutineMapElement10.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement10.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement10.FormattingEnabled = True
        Me.cmbRoutineMapElement10.Location = New System.Drawing.Point(341, 54)
        Me.cmbRoutineMapElement10.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement10.Name = "cmbRoutineMapElement10"
        Me.cmbRoutineMapElement10.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement10.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.Location = New System.Drawing.Point(315, 56)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 15)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "10"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElement2
        '
        Me.cmbRoutineMapElement2.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement2.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement2.FormattingEnabled = True
        Me.cmbRoutineMapElement2.Location = New System.Drawing.Point(26, 54)
        Me.cmbRoutineMapElement2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement2.Name = "cmbRoutineMapElement2"
        Me.cmbRoutineMapElement2.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement2.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label14.Location = New System.Drawing.Point(8, 56)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElement9
        '
        Me.cmbRoutineMapElement9.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement9.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement9.FormattingEnabled = True
        Me.cmbRoutineMapElement9.Location = New System.Drawing.Point(343, 21)
        Me.cmbRoutineMapElement9.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement9.Name = "cmbRoutineMapElement9"
        Me.cmbRoutineMapElement9.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement9.TabIndex = 16
        '
        'cmbRoutineMapElement11
        '
        Me.cmbRoutineMapElement11.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement11.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement11.FormattingEnabled = True
        Me.cmbRoutineMapElement11.Location = New System.Drawing.Point(343, 87)
        Me.cmbRoutineMapElement11.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement11.Name = "cmbRoutineMapElement11"
        Me.cmbRoutineMapElement11.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement11.TabIndex = 17
        '
        'cmbRoutineMapElement12
        '
        Me.cmbRoutineMapElement12.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement12.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement12.FormattingEnabled = True
        Me.cmbRoutineMapElement12.Location = New System.Drawing.Point(343, 120)
        Me.cmbRoutineMapElement12.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement12.Name = "cmbRoutineMapElement12"
        Me.cmbRoutineMapElement12.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement12.TabIndex = 18
        '
        'cmbRoutineMapElement15
        '
        Me.cmbRoutineMapElement15.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement15.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement15.FormattingEnabled = True
        Me.cmbRoutineMapElement15.Location = New System.Drawing.Point(343, 219)
        Me.cmbRoutineMapElement15.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement15.Name = "cmbRoutineMapElement15"
        Me.cmbRoutineMapElement15.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement15.TabIndex = 21
        '
        'cmbRoutineMapElement13
        '
        Me.cmbRoutineMapElement13.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement13.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement13.FormattingEnabled = True
        Me.cmbRoutineMapElement13.Location = New System.Drawing.Point(343, 153)
        Me.cmbRoutineMapElement13.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement13.Name = "cmbRoutineMapElement13"
        Me.cmbRoutineMapElement13.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement13.TabIndex = 19
        '
        'cmbRoutineMapElement14
        '
        Me.cmbRoutineMapElement14.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement14.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement14.FormattingEnabled = True
        Me.cmbRoutineMapElement14.Location = New System.Drawing.Point(343, 186)
        Me.cmbRoutineMapElement14.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement14.Name = "cmbRoutineMapElement14"
        Me.cmbRoutineMapElement14.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement14.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(315, 221)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "15"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(315, 188)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 15)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "14"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(315, 155)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "13"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(315, 122)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 15)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "12"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(315, 89)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 15)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "11"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(320, 25)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 15)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "9"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElement1
        '
        Me.cmbRoutineMapElement1.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement1.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement1.FormattingEnabled = True
        Me.cmbRoutineMapElement1.Location = New System.Drawing.Point(26, 21)
        Me.cmbRoutineMapElement1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement1.Name = "cmbRoutineMapElement1"
        Me.cmbRoutineMapElement1.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement1.TabIndex = 2
        '
        'cmbRoutineMapElement3
        '
        Me.cmbRoutineMapElement3.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement3.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement3.FormattingEnabled = True
        Me.cmbRoutineMapElement3.Location = New System.Drawing.Point(26, 87)
        Me.cmbRoutineMapElement3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement3.Name = "cmbRoutineMapElement3"
        Me.cmbRoutineMapElement3.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement3.TabIndex = 3
        '
        'cmbRoutineMapElement4
        '
        Me.cmbRoutineMapElement4.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement4.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement4.FormattingEnabled = True
        Me.cmbRoutineMapElement4.Location = New System.Drawing.Point(26, 120)
        Me.cmbRoutineMapElement4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement4.Name = "cmbRoutineMapElement4"
        Me.cmbRoutineMapElement4.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement4.TabIndex = 4
        '
        'cmbRoutineMapElement7
        '
        Me.cmbRoutineMapElement7.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement7.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement7.FormattingEnabled = True
        Me.cmbRoutineMapElement7.Location = New System.Drawing.Point(26, 219)
        Me.cmbRoutineMapElement7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement7.Name = "cmbRoutineMapElement7"
        Me.cmbRoutineMapElement7.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement7.TabIndex = 7
        '
        'cmbRoutineMapElement5
        '
        Me.cmbRoutineMapElement5.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement5.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement5.FormattingEnabled = True
        Me.cmbRoutineMapElement5.Location = New System.Drawing.Point(26, 153)
        Me.cmbRoutineMapElement5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement5.Name = "cmbRoutineMapElement5"
        Me.cmbRoutineMapElement5.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement5.TabIndex = 5
        '
        'cmbRoutineMapElement6
        '
        Me.cmbRoutineMapElement6.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElement6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElement6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElement6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElement6.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElement6.FormattingEnabled = True
        Me.cmbRoutineMapElement6.Location = New System.Drawing.Point(26, 186)
        Me.cmbRoutineMapElement6.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElement6.Name = "cmbRoutineMapElement6"
        Me.cmbRoutineMapElement6.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElement6.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(8, 221)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "7"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(8, 188)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.Location = New System.Drawing.Point(8, 155)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(8, 122)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.Location = New System.Drawing.Point(8, 89)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 15)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label12.Location = New System.Drawing.Point(8, 25)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpRoutineCommand
        '
        Me.grpRoutineCommand.BackColor = System.Drawing.Color.Transparent
        Me.grpRoutineCommand.Controls.Add(Me.cmbRoutineCommandIdx)
        Me.grpRoutineCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRoutineCommand.ForeColor = System.Drawing.Color.DarkOrange
        Me.grpRoutineCommand.Location = New System.Drawing.Point(8, 30)
        Me.grpRoutineCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRoutineCommand.Name = "grpRoutineCommand"
        Me.grpRoutineCommand.Padding = New System.Windows.Forms.Padding(4)
        Me.grpRoutineCommand.Size = New System.Drawing.Size(157, 63)
        Me.grpRoutineCommand.TabIndex = 36
        Me.grpRoutineCommand.TabStop = False
        Me.grpRoutineCommand.Text = "Routine comandata"
        '
        'cmbRoutineCommandIdx
        '
        Me.cmbRoutineCommandIdx.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineCommandIdx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineCommandIdx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineCommandIdx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineCommandIdx.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineCommandIdx.FormattingEnabled = True
        Me.cmbRoutineCommandIdx.Location = New System.Drawing.Point(3, 21)
        Me.cmbRoutineCommandIdx.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineCommandIdx.Name = "cmbRoutineCommandIdx"
        Me.cmbRoutineCommandIdx.Size = New System.Drawing.Size(149, 23)
        Me.cmbRoutineCommandIdx.TabIndex = 36
        '
        'btnRoutineInfoDataReq
        '
        Me.btnRoutineInfoDataReq.BackColor = System.Drawing.Color.Black
        Me.btnRoutineInfoDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoutineInfoDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoutineInfoDataReq.ForeColor = System.Drawing.Color.Yellow
        Me.btnRoutineInfoDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRoutineInfoDataReq.Location = New System.Drawing.Point(803, 114)
        Me.btnRoutineInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRoutineInfoDataReq.Name = "btnRoutineInfoDataReq"
        Me.btnRoutineInfoDataReq.Size = New System.Drawing.Size(112, 64)
        Me.btnRoutineInfoDataReq.TabIndex = 38
        Me.btnRoutineInfoDataReq.Text = "Leggi routine da dispositivo"
        Me.btnRoutineInfoDataReq.UseVisualStyleBackColor = False
        '
        'btnRoutineCommand
        '
        Me.btnRoutineCommand.BackColor = System.Drawing.Color.Black
        Me.btnRoutineCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoutineCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoutineCommand.ForeColor = System.Drawing.Color.LimeGreen
        Me.btnRoutineCommand.Image = My.Resources.Resources.Program
        Me.btnRoutineCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRoutineCommand.Location = New System.Drawing.Point(803, 185)
        Me.btnRoutineCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRoutineCommand.Name = "btnRoutineCommand"
        Me.btnRoutineCommand.Size = New System.Drawing.Size(112, 64)
        Me.btnRoutineCommand.TabIndex = 39
        Me.btnRoutineCommand.Text = "Programma"
        Me.btnRoutineCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRoutineCommand.UseVisualStyleBackColor = False
        '
        'btnRoutinePageExit
        '
        Me.btnRoutinePageExit.BackColor = System.Drawing.Color.Black
        Me.btnRoutinePageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoutinePageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoutinePageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRoutinePageExit.Image = CType(resources.GetObject("btnRoutinePageExit.Image"), System.Drawing.Image)
        Me.btnRoutinePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRoutinePageExit.Location = New System.Drawing.Point(803, 252)
        Me.btnRoutinePageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRoutinePageExit.Name = "btnRoutinePageExit"
        Me.btnRoutinePageExit.Size = New System.Drawing.Size(112, 64)
        Me.btnRoutinePageExit.TabIndex = 40
        Me.btnRoutinePageExit.Text = "Annulla (Esci)"
        Me.btnRoutinePageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRoutinePageExit.UseVisualStyleBackColor = False
        '
        'lblRoutineProgResult
        '
        Me.lblRoutineProgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblRoutineProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoutineProgResult.ForeColor = System.Drawing.Color.Red
        Me.lblRoutineProgResult.Location = New System.Drawing.Point(800, 18)
        Me.lblRoutineProgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRoutineProgResult.Name = "lblRoutineProgResult"
        Me.lblRoutineProgResult.Size = New System.Drawing.Size(120, 18)
        Me.lblRoutineProgResult.TabIndex = 41
        Me.lblRoutineProgResult.Text = "XXXXX"
        Me.lblRoutineProgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpRoutine
        '
        Me.grpRoutine.BackColor = System.Drawing.Color.Transparent
        Me.grpRoutine.Controls.Add(Me.grpSceneComandatelblF4_4425053STW)
        Me.grpRoutine.Controls.Add(Me.grpSceneComandatelblF3_4425053STW)
        Me.grpRoutine.Controls.Add(Me.lblRoutineProgResult)
        Me.grpRoutine.Controls.Add(Me.btnRoutinePageExit)
        Me.grpRoutine.Controls.Add(Me.btnRoutineCommand)
        Me.grpRoutine.Controls.Add(Me.btnRoutineInfoDataReq)
        Me.grpRoutine.Controls.Add(Me.grpRoutineCommand)
        Me.grpRoutine.Controls.Add(Me.grpRoutineMap)
        Me.grpRoutine.Controls.Add(Me.grpRoutineDevInfo)
        Me.grpRoutine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRoutine.ForeColor = System.Drawing.Color.White
        Me.grpRoutine.Location = New System.Drawing.Point(4, 3)
        Me.grpRoutine.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRoutine.Name = "grpRoutine"
        Me.grpRoutine.Padding = New System.Windows.Forms.Padding(4)
        Me.grpRoutine.Size = New System.Drawing.Size(923, 334)
        Me.grpRoutine.TabIndex = 37
        Me.grpRoutine.TabStop = False
        Me.grpRoutine.Text = "Programmazione routine dispositivo"
        '
        'grpSceneComandatelblF4_4425053STW
        '
        Me.grpSceneComandatelblF4_4425053STW.BackColor = System.Drawing.Color.Transparent
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.lblActionF4_4425053STW)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.lblAdrF4_4425053STW)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.cmbRoutineMapActionDownF4)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.cmbRoutineMapActionUpF4)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.cmbRoutineMapAddrDownF4)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.lblDownF4_4425053STW)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.cmbRoutineMapAddrUpF4)
        Me.grpSceneComandatelblF4_4425053STW.Controls.Add(Me.lblUpF4_4425053STW)
        Me.grpSceneComandatelblF4_4425053STW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSceneComandatelblF4_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpSceneComandatelblF4_4425053STW.Location = New System.Drawing.Point(173, 35)
        Me.grpSceneComandatelblF4_4425053STW.Margin = New System.Windows.Forms.Padding(4)
        Me.grpSceneComandatelblF4_4425053STW.Name = "grpSceneComandatelblF4_4425053STW"
        Me.grpSceneComandatelblF4_4425053STW.Padding = New System.Windows.Forms.Padding(4)
        Me.grpSceneComandatelblF4_4425053STW.Size = New System.Drawing.Size(622, 287)
        Me.grpSceneComandatelblF4_4425053STW.TabIndex = 43
        Me.grpSceneComandatelblF4_4425053STW.TabStop = False
        Me.grpSceneComandatelblF4_4425053STW.Text = "Scene comandate"
        '
        'lblActionF4_4425053STW
        '
        Me.lblActionF4_4425053STW.AutoSize = True
        Me.lblActionF4_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActionF4_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblActionF4_4425053STW.Location = New System.Drawing.Point(422, 22)
        Me.lblActionF4_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblActionF4_4425053STW.Name = "lblActionF4_4425053STW"
        Me.lblActionF4_4425053STW.Size = New System.Drawing.Size(56, 15)
        Me.lblActionF4_4425053STW.TabIndex = 33
        Me.lblActionF4_4425053STW.Text = "AZIONE"
        Me.lblActionF4_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAdrF4_4425053STW
        '
        Me.lblAdrF4_4425053STW.AutoSize = True
        Me.lblAdrF4_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdrF4_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblAdrF4_4425053STW.Location = New System.Drawing.Point(179, 21)
        Me.lblAdrF4_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAdrF4_4425053STW.Name = "lblAdrF4_4425053STW"
        Me.lblAdrF4_4425053STW.Size = New System.Drawing.Size(75, 15)
        Me.lblAdrF4_4425053STW.TabIndex = 32
        Me.lblAdrF4_4425053STW.Text = "INDIRIZZO"
        Me.lblAdrF4_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapActionDownF4
        '
        Me.cmbRoutineMapActionDownF4.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapActionDownF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapActionDownF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapActionDownF4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapActionDownF4.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapActionDownF4.FormattingEnabled = True
        Me.cmbRoutineMapActionDownF4.Location = New System.Drawing.Point(294, 82)
        Me.cmbRoutineMapActionDownF4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapActionDownF4.Name = "cmbRoutineMapActionDownF4"
        Me.cmbRoutineMapActionDownF4.Size = New System.Drawing.Size(312, 23)
        Me.cmbRoutineMapActionDownF4.TabIndex = 31
        '
        'cmbRoutineMapActionUpF4
        '
        Me.cmbRoutineMapActionUpF4.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapActionUpF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapActionUpF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapActionUpF4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapActionUpF4.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapActionUpF4.FormattingEnabled = True
        Me.cmbRoutineMapActionUpF4.Location = New System.Drawing.Point(294, 49)
        Me.cmbRoutineMapActionUpF4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapActionUpF4.Name = "cmbRoutineMapActionUpF4"
        Me.cmbRoutineMapActionUpF4.Size = New System.Drawing.Size(312, 23)
        Me.cmbRoutineMapActionUpF4.TabIndex = 30
        '
        'cmbRoutineMapAddrDownF4
        '
        Me.cmbRoutineMapAddrDownF4.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapAddrDownF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapAddrDownF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapAddrDownF4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapAddrDownF4.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapAddrDownF4.FormattingEnabled = True
        Me.cmbRoutineMapAddrDownF4.Location = New System.Drawing.Point(155, 82)
        Me.cmbRoutineMapAddrDownF4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapAddrDownF4.Name = "cmbRoutineMapAddrDownF4"
        Me.cmbRoutineMapAddrDownF4.Size = New System.Drawing.Size(122, 23)
        Me.cmbRoutineMapAddrDownF4.TabIndex = 28
        '
        'lblDownF4_4425053STW
        '
        Me.lblDownF4_4425053STW.AutoSize = True
        Me.lblDownF4_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownF4_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblDownF4_4425053STW.Location = New System.Drawing.Point(8, 84)
        Me.lblDownF4_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDownF4_4425053STW.Name = "lblDownF4_4425053STW"
        Me.lblDownF4_4425053STW.Size = New System.Drawing.Size(96, 15)
        Me.lblDownF4_4425053STW.TabIndex = 29
        Me.lblDownF4_4425053STW.Text = "TASTO DOWN"
        Me.lblDownF4_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapAddrUpF4
        '
        Me.cmbRoutineMapAddrUpF4.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapAddrUpF4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapAddrUpF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapAddrUpF4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapAddrUpF4.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapAddrUpF4.FormattingEnabled = True
        Me.cmbRoutineMapAddrUpF4.Location = New System.Drawing.Point(155, 49)
        Me.cmbRoutineMapAddrUpF4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapAddrUpF4.Name = "cmbRoutineMapAddrUpF4"
        Me.cmbRoutineMapAddrUpF4.Size = New System.Drawing.Size(122, 23)
        Me.cmbRoutineMapAddrUpF4.TabIndex = 2
        '
        'lblUpF4_4425053STW
        '
        Me.lblUpF4_4425053STW.AutoSize = True
        Me.lblUpF4_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpF4_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblUpF4_4425053STW.Location = New System.Drawing.Point(8, 53)
        Me.lblUpF4_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUpF4_4425053STW.Name = "lblUpF4_4425053STW"
        Me.lblUpF4_4425053STW.Size = New System.Drawing.Size(73, 15)
        Me.lblUpF4_4425053STW.TabIndex = 10
        Me.lblUpF4_4425053STW.Text = "TASTO UP"
        Me.lblUpF4_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpSceneComandatelblF3_4425053STW
        '
        Me.grpSceneComandatelblF3_4425053STW.BackColor = System.Drawing.Color.Transparent
        Me.grpSceneComandatelblF3_4425053STW.Controls.Add(Me.cmbRoutineMapElementDownF3)
        Me.grpSceneComandatelblF3_4425053STW.Controls.Add(Me.lblDownF3_4425053STW)
        Me.grpSceneComandatelblF3_4425053STW.Controls.Add(Me.cmbRoutineMapElementUpF3)
        Me.grpSceneComandatelblF3_4425053STW.Controls.Add(Me.lblUpF3_4425053STW)
        Me.grpSceneComandatelblF3_4425053STW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSceneComandatelblF3_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpSceneComandatelblF3_4425053STW.Location = New System.Drawing.Point(173, 32)
        Me.grpSceneComandatelblF3_4425053STW.Margin = New System.Windows.Forms.Padding(4)
        Me.grpSceneComandatelblF3_4425053STW.Name = "grpSceneComandatelblF3_4425053STW"
        Me.grpSceneComandatelblF3_4425053STW.Padding = New System.Windows.Forms.Padding(4)
        Me.grpSceneComandatelblF3_4425053STW.Size = New System.Drawing.Size(623, 284)
        Me.grpSceneComandatelblF3_4425053STW.TabIndex = 42
        Me.grpSceneComandatelblF3_4425053STW.TabStop = False
        Me.grpSceneComandatelblF3_4425053STW.Text = "Scene comandate"
        '
        'cmbRoutineMapElementDownF3
        '
        Me.cmbRoutineMapElementDownF3.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElementDownF3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElementDownF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElementDownF3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElementDownF3.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElementDownF3.FormattingEnabled = True
        Me.cmbRoutineMapElementDownF3.Location = New System.Drawing.Point(155, 54)
        Me.cmbRoutineMapElementDownF3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElementDownF3.Name = "cmbRoutineMapElementDownF3"
        Me.cmbRoutineMapElementDownF3.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElementDownF3.TabIndex = 28
        '
        'lblDownF3_4425053STW
        '
        Me.lblDownF3_4425053STW.AutoSize = True
        Me.lblDownF3_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownF3_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblDownF3_4425053STW.Location = New System.Drawing.Point(8, 56)
        Me.lblDownF3_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDownF3_4425053STW.Name = "lblDownF3_4425053STW"
        Me.lblDownF3_4425053STW.Size = New System.Drawing.Size(96, 15)
        Me.lblDownF3_4425053STW.TabIndex = 29
        Me.lblDownF3_4425053STW.Text = "TASTO DOWN"
        Me.lblDownF3_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoutineMapElementUpF3
        '
        Me.cmbRoutineMapElementUpF3.BackColor = System.Drawing.Color.Black
        Me.cmbRoutineMapElementUpF3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoutineMapElementUpF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRoutineMapElementUpF3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoutineMapElementUpF3.ForeColor = System.Drawing.Color.White
        Me.cmbRoutineMapElementUpF3.FormattingEnabled = True
        Me.cmbRoutineMapElementUpF3.Location = New System.Drawing.Point(153, 21)
        Me.cmbRoutineMapElementUpF3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbRoutineMapElementUpF3.Name = "cmbRoutineMapElementUpF3"
        Me.cmbRoutineMapElementUpF3.Size = New System.Drawing.Size(272, 23)
        Me.cmbRoutineMapElementUpF3.TabIndex = 2
        '
        'lblUpF3_4425053STW
        '
        Me.lblUpF3_4425053STW.AutoSize = True
        Me.lblUpF3_4425053STW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpF3_4425053STW.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblUpF3_4425053STW.Location = New System.Drawing.Point(8, 25)
        Me.lblUpF3_4425053STW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUpF3_4425053STW.Name = "lblUpF3_4425053STW"
        Me.lblUpF3_4425053STW.Size = New System.Drawing.Size(73, 15)
        Me.lblUpF3_4425053STW.TabIndex = 10
        Me.lblUpF3_4425053STW.Text = "TASTO UP"
        Me.lblUpF3_4425053STW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmRoutine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpRoutine)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 340)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmRoutine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Configurazione Routine"
        Me.grpRoutineDevInfo.ResumeLayout(False)
        Me.grpRoutineDevInfo.PerformLayout()
        Me.grpRoutineMap.ResumeLayout(False)
        Me.grpRoutineMap.PerformLayout()
        Me.grpRoutineCommand.ResumeLayout(False)
        Me.grpRoutine.ResumeLayout(False)
        Me.grpSceneComandatelblF4_4425053STW.ResumeLayout(False)
        Me.grpSceneComandatelblF4_4425053STW.PerformLayout()
        Me.grpSceneComandatelblF3_4425053STW.ResumeLayout(False)
        Me.grpSceneComandatelblF3_4425053STW.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRoutineDevInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblRoutineUidValue As System.Windows.Forms.Label
    Friend WithEvents lblRoutineAveAddressValue As System.Windows.Forms.Label
    Friend WithEvents lblRoutineUabcValue As System.Windows.Forms.Label
    Friend WithEvents lblRoutineUidTitle As System.Windows.Forms.Label
    Friend WithEvents lblRoutineAveAddressTitle As System.Windows.Forms.Label
    Friend WithEvents lblRoutineUabcTitle As System.Windows.Forms.Label
    Friend WithEvents grpRoutineMap As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRoutineMapElement16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElement8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElement10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElement2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElement9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElement1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapElement6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents grpRoutineCommand As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRoutineCommandIdx As System.Windows.Forms.ComboBox
    Friend WithEvents btnRoutineInfoDataReq As System.Windows.Forms.Button
    Friend WithEvents btnRoutineCommand As System.Windows.Forms.Button
    Friend WithEvents btnRoutinePageExit As System.Windows.Forms.Button
    Friend WithEvents lblRoutineProgResult As System.Windows.Forms.Label
    Friend WithEvents grpRoutine As System.Windows.Forms.GroupBox
    Friend WithEvents grpSceneComandatelblF4_4425053STW As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdrF4_4425053STW As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapActionDownF4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapActionUpF4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRoutineMapAddrDownF4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblDownF4_4425053STW As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapAddrUpF4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblUpF4_4425053STW As System.Windows.Forms.Label
    Friend WithEvents grpSceneComandatelblF3_4425053STW As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRoutineMapElementDownF3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblDownF3_4425053STW As System.Windows.Forms.Label
    Friend WithEvents cmbRoutineMapElementUpF3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblUpF3_4425053STW As System.Windows.Forms.Label
    Friend WithEvents lblActionF4_4425053STW As System.Windows.Forms.Label
End Class
