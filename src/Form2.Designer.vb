<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CStatusInfo = New System.Windows.Forms.Label()
        Me.BtnLFSuchen = New System.Windows.Forms.Button()
        Me.CStatus = New System.Windows.Forms.Label()
        Me.CInfo = New System.Windows.Forms.Label()
        Me.CStreet = New System.Windows.Forms.Label()
        Me.CCountry = New System.Windows.Forms.Label()
        Me.CDistrict = New System.Windows.Forms.Label()
        Me.CZipCode = New System.Windows.Forms.Label()
        Me.CRegion = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SCustomer = New C1.Win.C1Input.C1TextBox()
        Me.ID = New C1.Win.C1List.C1Combo()
        Me.SCountry = New C1.Win.C1List.C1Combo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.C1DockingTab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.C1DockingTab1.Location = New System.Drawing.Point(3, 2)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Size = New System.Drawing.Size(608, 247)
        Me.C1DockingTab1.TabIndex = 4
        Me.C1DockingTab1.TabTextAlignment = System.Drawing.StringAlignment.Near
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.C1DockingTabPage1.Controls.Add(Me.GroupBox1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(606, 222)
        Me.C1DockingTabPage1.TabBackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.C1DockingTabPage1.TabBackColorSelected = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.C1DockingTabPage1.TabForeColor = System.Drawing.SystemColors.ControlText
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Order Head"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.CStatusInfo)
        Me.GroupBox1.Controls.Add(Me.BtnLFSuchen)
        Me.GroupBox1.Controls.Add(Me.CStatus)
        Me.GroupBox1.Controls.Add(Me.CInfo)
        Me.GroupBox1.Controls.Add(Me.CStreet)
        Me.GroupBox1.Controls.Add(Me.CCountry)
        Me.GroupBox1.Controls.Add(Me.CDistrict)
        Me.GroupBox1.Controls.Add(Me.CZipCode)
        Me.GroupBox1.Controls.Add(Me.CRegion)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.SCustomer)
        Me.GroupBox1.Controls.Add(Me.ID)
        Me.GroupBox1.Controls.Add(Me.SCountry)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(1, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(711, 223)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer data"
        '
        'CStatusInfo
        '
        Me.CStatusInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CStatusInfo.ForeColor = System.Drawing.Color.Black
        Me.CStatusInfo.Location = New System.Drawing.Point(100, 203)
        Me.CStatusInfo.Name = "CStatusInfo"
        Me.CStatusInfo.Size = New System.Drawing.Size(460, 20)
        Me.CStatusInfo.TabIndex = 101
        Me.CStatusInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnLFSuchen
        '
        Me.BtnLFSuchen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLFSuchen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.BtnLFSuchen.ImageKey = "(Keine)"
        Me.BtnLFSuchen.Location = New System.Drawing.Point(536, 22)
        Me.BtnLFSuchen.Name = "BtnLFSuchen"
        Me.BtnLFSuchen.Size = New System.Drawing.Size(58, 24)
        Me.BtnLFSuchen.TabIndex = 5
        Me.BtnLFSuchen.Text = "Search"
        Me.BtnLFSuchen.UseVisualStyleBackColor = True
        '
        'CStatus
        '
        Me.CStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CStatus.ForeColor = System.Drawing.Color.Black
        Me.CStatus.Location = New System.Drawing.Point(100, 174)
        Me.CStatus.Name = "CStatus"
        Me.CStatus.Size = New System.Drawing.Size(157, 20)
        Me.CStatus.TabIndex = 100
        Me.CStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CInfo
        '
        Me.CInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CInfo.ForeColor = System.Drawing.Color.Black
        Me.CInfo.Location = New System.Drawing.Point(100, 154)
        Me.CInfo.Name = "CInfo"
        Me.CInfo.Size = New System.Drawing.Size(460, 20)
        Me.CInfo.TabIndex = 99
        Me.CInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CStreet
        '
        Me.CStreet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CStreet.ForeColor = System.Drawing.Color.Black
        Me.CStreet.Location = New System.Drawing.Point(100, 76)
        Me.CStreet.Name = "CStreet"
        Me.CStreet.Size = New System.Drawing.Size(451, 20)
        Me.CStreet.TabIndex = 98
        Me.CStreet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CCountry
        '
        Me.CCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCountry.ForeColor = System.Drawing.Color.Black
        Me.CCountry.Location = New System.Drawing.Point(336, 128)
        Me.CCountry.Name = "CCountry"
        Me.CCountry.Size = New System.Drawing.Size(230, 20)
        Me.CCountry.TabIndex = 97
        Me.CCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CDistrict
        '
        Me.CDistrict.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDistrict.ForeColor = System.Drawing.Color.Black
        Me.CDistrict.Location = New System.Drawing.Point(336, 102)
        Me.CDistrict.Name = "CDistrict"
        Me.CDistrict.Size = New System.Drawing.Size(230, 20)
        Me.CDistrict.TabIndex = 96
        Me.CDistrict.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CZipCode
        '
        Me.CZipCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CZipCode.ForeColor = System.Drawing.Color.Black
        Me.CZipCode.Location = New System.Drawing.Point(100, 102)
        Me.CZipCode.Name = "CZipCode"
        Me.CZipCode.Size = New System.Drawing.Size(157, 20)
        Me.CZipCode.TabIndex = 95
        Me.CZipCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CRegion
        '
        Me.CRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRegion.ForeColor = System.Drawing.Color.Black
        Me.CRegion.Location = New System.Drawing.Point(100, 128)
        Me.CRegion.Name = "CRegion"
        Me.CRegion.Size = New System.Drawing.Size(157, 20)
        Me.CRegion.TabIndex = 94
        Me.CRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(6, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(81, 20)
        Me.Label31.TabIndex = 93
        Me.Label31.Text = "Status info :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(6, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 20)
        Me.Label30.TabIndex = 92
        Me.Label30.Text = "Status :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(6, 154)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 20)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "Customer info :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(270, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 20)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "Country :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(270, 102)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 20)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "District :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(6, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(81, 20)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "Zip code:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(6, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 20)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "Street :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(6, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 20)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Region :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 20)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Customer :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SCustomer
        '
        Me.SCustomer.AutoSize = False
        Me.SCustomer.BackColor = System.Drawing.SystemColors.Window
        Me.SCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCustomer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SCustomer.Location = New System.Drawing.Point(100, 25)
        Me.SCustomer.Name = "SCustomer"
        Me.SCustomer.Size = New System.Drawing.Size(169, 18)
        Me.SCustomer.TabIndex = 3
        Me.SCustomer.Tag = Nothing
        Me.SCustomer.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Blue
        '
        'ID
        '
        Me.ID.AutoCompletion = True
        Me.ID.AutoDropDown = True
        Me.ID.Caption = ""
        Me.ID.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ID.ColumnHeaders = False
        Me.ID.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.ID.EditorBackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ID.EditorBorderColor = System.Drawing.SystemColors.WindowFrame
        Me.ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ID.Images.Add(CType(resources.GetObject("ID.Images"), System.Drawing.Image))
        Me.ID.Location = New System.Drawing.Point(100, 49)
        Me.ID.MatchEntryTimeout = CType(2000, Long)
        Me.ID.MaxDropDownItems = CType(15, Short)
        Me.ID.MaxLength = 32767
        Me.ID.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.ID.Name = "ID"
        Me.ID.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.ID.Size = New System.Drawing.Size(460, 21)
        Me.ID.TabIndex = 6
        Me.ID.VisualStyle = C1.Win.C1List.VisualStyle.Office2010Blue
        Me.ID.PropBag = resources.GetString("ID.PropBag")
        '
        'SCountry
        '
        Me.SCountry.AutoCompletion = True
        Me.SCountry.AutoDropDown = True
        Me.SCountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCountry.Caption = ""
        Me.SCountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.SCountry.ColumnHeaders = False
        Me.SCountry.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.SCountry.EditorBackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SCountry.EditorBorderColor = System.Drawing.SystemColors.WindowFrame
        Me.SCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCountry.Images.Add(CType(resources.GetObject("SCountry.Images"), System.Drawing.Image))
        Me.SCountry.Location = New System.Drawing.Point(337, 25)
        Me.SCountry.MatchEntryTimeout = CType(2000, Long)
        Me.SCountry.MaxDropDownItems = CType(15, Short)
        Me.SCountry.MaxLength = 32767
        Me.SCountry.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.SCountry.Name = "SCountry"
        Me.SCountry.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.SCountry.Size = New System.Drawing.Size(191, 19)
        Me.SCountry.TabIndex = 4
        Me.SCountry.VisualStyle = C1.Win.C1List.VisualStyle.Office2010Blue
        Me.SCountry.PropBag = resources.GetString("SCountry.PropBag")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(274, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 16)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Country :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(6, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 16)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "Search name :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 251)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CStatusInfo As System.Windows.Forms.Label
    Friend WithEvents CStatus As System.Windows.Forms.Label
    Friend WithEvents CInfo As System.Windows.Forms.Label
    Friend WithEvents CStreet As System.Windows.Forms.Label
    Friend WithEvents CCountry As System.Windows.Forms.Label
    Friend WithEvents CDistrict As System.Windows.Forms.Label
    Friend WithEvents CZipCode As System.Windows.Forms.Label
    Friend WithEvents CRegion As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BtnLFSuchen As System.Windows.Forms.Button
    Friend WithEvents SCustomer As C1.Win.C1Input.C1TextBox
    Friend WithEvents ID As C1.Win.C1List.C1Combo
    Friend WithEvents SCountry As C1.Win.C1List.C1Combo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
End Class
