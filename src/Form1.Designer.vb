<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblPayPeriod = New System.Windows.Forms.Label()
        Me.cboxCompany = New System.Windows.Forms.ComboBox()
        Me.TblCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ValsaRixDataSet = New Exp_RunByADP.valsaRixDataSet()
        Me.cboxPayPeriod = New System.Windows.Forms.ComboBox()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.lblFileLocation = New System.Windows.Forms.Label()
        Me.txtboxFileName = New System.Windows.Forms.TextBox()
        Me.txtboxFileLocation = New System.Windows.Forms.TextBox()
        Me.fbdFileLocation = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.TblCompanyTableAdapter = New Exp_RunByADP.valsaRixDataSetTableAdapters.tblCompanyTableAdapter()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.grpBoxWageItems = New System.Windows.Forms.GroupBox()
        Me.cboxBerRateCode = New System.Windows.Forms.ComboBox()
        Me.cboxVacRateCode = New System.Windows.Forms.ComboBox()
        Me.cboxJuryRateCode = New System.Windows.Forms.ComboBox()
        Me.cboxOT3RateCode = New System.Windows.Forms.ComboBox()
        Me.cboxPTORateCode = New System.Windows.Forms.ComboBox()
        Me.cboxOT2RateCode = New System.Windows.Forms.ComboBox()
        Me.cboxSickRateCode = New System.Windows.Forms.ComboBox()
        Me.cboxOT1RateCode = New System.Windows.Forms.ComboBox()
        Me.lblRateCode2 = New System.Windows.Forms.Label()
        Me.cboxHolRateCode = New System.Windows.Forms.ComboBox()
        Me.cboxRegRateCode = New System.Windows.Forms.ComboBox()
        Me.lblRateCode = New System.Windows.Forms.Label()
        Me.lblEarningsCode2 = New System.Windows.Forms.Label()
        Me.lblEarningsCode = New System.Windows.Forms.Label()
        Me.lblBereav = New System.Windows.Forms.Label()
        Me.lblJury = New System.Windows.Forms.Label()
        Me.lblPTO = New System.Windows.Forms.Label()
        Me.lblSick = New System.Windows.Forms.Label()
        Me.lblHoliday = New System.Windows.Forms.Label()
        Me.lblVacation = New System.Windows.Forms.Label()
        Me.lblOT3 = New System.Windows.Forms.Label()
        Me.lblOT2 = New System.Windows.Forms.Label()
        Me.lblOT1 = New System.Windows.Forms.Label()
        Me.lblRegular = New System.Windows.Forms.Label()
        Me.txtBereav = New System.Windows.Forms.TextBox()
        Me.txtJury = New System.Windows.Forms.TextBox()
        Me.txtPTO = New System.Windows.Forms.TextBox()
        Me.txtSick = New System.Windows.Forms.TextBox()
        Me.txtHoliday = New System.Windows.Forms.TextBox()
        Me.txtVacation = New System.Windows.Forms.TextBox()
        Me.txtOT3 = New System.Windows.Forms.TextBox()
        Me.txtOT2 = New System.Windows.Forms.TextBox()
        Me.txtOT1 = New System.Windows.Forms.TextBox()
        Me.txtRegular = New System.Windows.Forms.TextBox()
        Me.txtCompIID = New System.Windows.Forms.TextBox()
        Me.lblCompIID = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnUpdateCheck = New System.Windows.Forms.Button()
        CType(Me.TblCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValsaRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBoxWageItems.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(22, 124)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(88, 13)
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Select Company"
        '
        'lblPayPeriod
        '
        Me.lblPayPeriod.AutoSize = True
        Me.lblPayPeriod.Location = New System.Drawing.Point(22, 162)
        Me.lblPayPeriod.Name = "lblPayPeriod"
        Me.lblPayPeriod.Size = New System.Drawing.Size(93, 13)
        Me.lblPayPeriod.TabIndex = 1
        Me.lblPayPeriod.Text = "Select Pay Period"
        '
        'cboxCompany
        '
        Me.cboxCompany.DataSource = Me.TblCompanyBindingSource
        Me.cboxCompany.DisplayMember = "NameCompany"
        Me.cboxCompany.FormattingEnabled = True
        Me.cboxCompany.Location = New System.Drawing.Point(136, 121)
        Me.cboxCompany.Name = "cboxCompany"
        Me.cboxCompany.Size = New System.Drawing.Size(233, 21)
        Me.cboxCompany.TabIndex = 2
        '
        'TblCompanyBindingSource
        '
        Me.TblCompanyBindingSource.DataMember = "tblCompany"
        Me.TblCompanyBindingSource.DataSource = Me.ValsaRixDataSet
        '
        'ValsaRixDataSet
        '
        Me.ValsaRixDataSet.DataSetName = "valsaRixDataSet"
        Me.ValsaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboxPayPeriod
        '
        Me.cboxPayPeriod.FormattingEnabled = True
        Me.cboxPayPeriod.Location = New System.Drawing.Point(136, 159)
        Me.cboxPayPeriod.Name = "cboxPayPeriod"
        Me.cboxPayPeriod.Size = New System.Drawing.Size(233, 21)
        Me.cboxPayPeriod.TabIndex = 3
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Location = New System.Drawing.Point(22, 238)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(98, 13)
        Me.lblFileName.TabIndex = 4
        Me.lblFileName.Text = "Output File Name"
        '
        'lblFileLocation
        '
        Me.lblFileLocation.AutoSize = True
        Me.lblFileLocation.Location = New System.Drawing.Point(22, 200)
        Me.lblFileLocation.Name = "lblFileLocation"
        Me.lblFileLocation.Size = New System.Drawing.Size(113, 13)
        Me.lblFileLocation.TabIndex = 5
        Me.lblFileLocation.Text = "Output File Location"
        '
        'txtboxFileName
        '
        Me.txtboxFileName.Location = New System.Drawing.Point(136, 235)
        Me.txtboxFileName.Name = "txtboxFileName"
        Me.txtboxFileName.Size = New System.Drawing.Size(233, 22)
        Me.txtboxFileName.TabIndex = 6
        '
        'txtboxFileLocation
        '
        Me.txtboxFileLocation.Location = New System.Drawing.Point(136, 197)
        Me.txtboxFileLocation.Name = "txtboxFileLocation"
        Me.txtboxFileLocation.Size = New System.Drawing.Size(233, 22)
        Me.txtboxFileLocation.TabIndex = 7
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(398, 196)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 8
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'TblCompanyTableAdapter
        '
        Me.TblCompanyTableAdapter.ClearBeforeFill = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(228, 508)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(169, 23)
        Me.btnExport.TabIndex = 9
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'grpBoxWageItems
        '
        Me.grpBoxWageItems.Controls.Add(Me.cboxBerRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxVacRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxJuryRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxOT3RateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxPTORateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxOT2RateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxSickRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxOT1RateCode)
        Me.grpBoxWageItems.Controls.Add(Me.lblRateCode2)
        Me.grpBoxWageItems.Controls.Add(Me.cboxHolRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.cboxRegRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.lblRateCode)
        Me.grpBoxWageItems.Controls.Add(Me.lblEarningsCode2)
        Me.grpBoxWageItems.Controls.Add(Me.lblEarningsCode)
        Me.grpBoxWageItems.Controls.Add(Me.lblBereav)
        Me.grpBoxWageItems.Controls.Add(Me.lblJury)
        Me.grpBoxWageItems.Controls.Add(Me.lblPTO)
        Me.grpBoxWageItems.Controls.Add(Me.lblSick)
        Me.grpBoxWageItems.Controls.Add(Me.lblHoliday)
        Me.grpBoxWageItems.Controls.Add(Me.lblVacation)
        Me.grpBoxWageItems.Controls.Add(Me.lblOT3)
        Me.grpBoxWageItems.Controls.Add(Me.lblOT2)
        Me.grpBoxWageItems.Controls.Add(Me.lblOT1)
        Me.grpBoxWageItems.Controls.Add(Me.lblRegular)
        Me.grpBoxWageItems.Controls.Add(Me.txtBereav)
        Me.grpBoxWageItems.Controls.Add(Me.txtJury)
        Me.grpBoxWageItems.Controls.Add(Me.txtPTO)
        Me.grpBoxWageItems.Controls.Add(Me.txtSick)
        Me.grpBoxWageItems.Controls.Add(Me.txtHoliday)
        Me.grpBoxWageItems.Controls.Add(Me.txtVacation)
        Me.grpBoxWageItems.Controls.Add(Me.txtOT3)
        Me.grpBoxWageItems.Controls.Add(Me.txtOT2)
        Me.grpBoxWageItems.Controls.Add(Me.txtOT1)
        Me.grpBoxWageItems.Controls.Add(Me.txtRegular)
        Me.grpBoxWageItems.Location = New System.Drawing.Point(12, 269)
        Me.grpBoxWageItems.Name = "grpBoxWageItems"
        Me.grpBoxWageItems.Size = New System.Drawing.Size(581, 233)
        Me.grpBoxWageItems.TabIndex = 10
        Me.grpBoxWageItems.TabStop = False
        Me.grpBoxWageItems.Text = "Wage Items"
        '
        'cboxBerRateCode
        '
        Me.cboxBerRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxBerRateCode.FormattingEnabled = True
        Me.cboxBerRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxBerRateCode.Location = New System.Drawing.Point(475, 188)
        Me.cboxBerRateCode.Name = "cboxBerRateCode"
        Me.cboxBerRateCode.Size = New System.Drawing.Size(88, 21)
        Me.cboxBerRateCode.TabIndex = 33
        '
        'cboxVacRateCode
        '
        Me.cboxVacRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxVacRateCode.FormattingEnabled = True
        Me.cboxVacRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxVacRateCode.Location = New System.Drawing.Point(178, 188)
        Me.cboxVacRateCode.Name = "cboxVacRateCode"
        Me.cboxVacRateCode.Size = New System.Drawing.Size(86, 21)
        Me.cboxVacRateCode.TabIndex = 32
        '
        'cboxJuryRateCode
        '
        Me.cboxJuryRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxJuryRateCode.FormattingEnabled = True
        Me.cboxJuryRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxJuryRateCode.Location = New System.Drawing.Point(475, 149)
        Me.cboxJuryRateCode.Name = "cboxJuryRateCode"
        Me.cboxJuryRateCode.Size = New System.Drawing.Size(88, 21)
        Me.cboxJuryRateCode.TabIndex = 31
        '
        'cboxOT3RateCode
        '
        Me.cboxOT3RateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxOT3RateCode.FormattingEnabled = True
        Me.cboxOT3RateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxOT3RateCode.Location = New System.Drawing.Point(178, 149)
        Me.cboxOT3RateCode.Name = "cboxOT3RateCode"
        Me.cboxOT3RateCode.Size = New System.Drawing.Size(86, 21)
        Me.cboxOT3RateCode.TabIndex = 30
        '
        'cboxPTORateCode
        '
        Me.cboxPTORateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPTORateCode.FormattingEnabled = True
        Me.cboxPTORateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxPTORateCode.Location = New System.Drawing.Point(475, 110)
        Me.cboxPTORateCode.Name = "cboxPTORateCode"
        Me.cboxPTORateCode.Size = New System.Drawing.Size(88, 21)
        Me.cboxPTORateCode.TabIndex = 29
        '
        'cboxOT2RateCode
        '
        Me.cboxOT2RateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxOT2RateCode.FormattingEnabled = True
        Me.cboxOT2RateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxOT2RateCode.Location = New System.Drawing.Point(178, 110)
        Me.cboxOT2RateCode.Name = "cboxOT2RateCode"
        Me.cboxOT2RateCode.Size = New System.Drawing.Size(86, 21)
        Me.cboxOT2RateCode.TabIndex = 28
        '
        'cboxSickRateCode
        '
        Me.cboxSickRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxSickRateCode.FormattingEnabled = True
        Me.cboxSickRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxSickRateCode.Location = New System.Drawing.Point(475, 71)
        Me.cboxSickRateCode.Name = "cboxSickRateCode"
        Me.cboxSickRateCode.Size = New System.Drawing.Size(88, 21)
        Me.cboxSickRateCode.TabIndex = 27
        '
        'cboxOT1RateCode
        '
        Me.cboxOT1RateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxOT1RateCode.FormattingEnabled = True
        Me.cboxOT1RateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxOT1RateCode.Location = New System.Drawing.Point(178, 71)
        Me.cboxOT1RateCode.Name = "cboxOT1RateCode"
        Me.cboxOT1RateCode.Size = New System.Drawing.Size(86, 21)
        Me.cboxOT1RateCode.TabIndex = 26
        '
        'lblRateCode2
        '
        Me.lblRateCode2.AutoSize = True
        Me.lblRateCode2.Location = New System.Drawing.Point(492, 16)
        Me.lblRateCode2.Name = "lblRateCode2"
        Me.lblRateCode2.Size = New System.Drawing.Size(60, 13)
        Me.lblRateCode2.TabIndex = 25
        Me.lblRateCode2.Text = "Rate Code"
        '
        'cboxHolRateCode
        '
        Me.cboxHolRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxHolRateCode.FormattingEnabled = True
        Me.cboxHolRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxHolRateCode.Location = New System.Drawing.Point(475, 33)
        Me.cboxHolRateCode.Name = "cboxHolRateCode"
        Me.cboxHolRateCode.Size = New System.Drawing.Size(88, 21)
        Me.cboxHolRateCode.TabIndex = 24
        '
        'cboxRegRateCode
        '
        Me.cboxRegRateCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxRegRateCode.FormattingEnabled = True
        Me.cboxRegRateCode.Items.AddRange(New Object() {"BASE", "RATE_2", "RATE_3", "RATE_4", "RATE_5", "HRLY4SLRY1"})
        Me.cboxRegRateCode.Location = New System.Drawing.Point(178, 33)
        Me.cboxRegRateCode.Name = "cboxRegRateCode"
        Me.cboxRegRateCode.Size = New System.Drawing.Size(86, 21)
        Me.cboxRegRateCode.TabIndex = 23
        '
        'lblRateCode
        '
        Me.lblRateCode.AutoSize = True
        Me.lblRateCode.Location = New System.Drawing.Point(190, 16)
        Me.lblRateCode.Name = "lblRateCode"
        Me.lblRateCode.Size = New System.Drawing.Size(60, 13)
        Me.lblRateCode.TabIndex = 22
        Me.lblRateCode.Text = "Rate Code"
        '
        'lblEarningsCode2
        '
        Me.lblEarningsCode2.AutoSize = True
        Me.lblEarningsCode2.Location = New System.Drawing.Point(370, 16)
        Me.lblEarningsCode2.Name = "lblEarningsCode2"
        Me.lblEarningsCode2.Size = New System.Drawing.Size(82, 13)
        Me.lblEarningsCode2.TabIndex = 21
        Me.lblEarningsCode2.Text = "Earnings Code"
        '
        'lblEarningsCode
        '
        Me.lblEarningsCode.AutoSize = True
        Me.lblEarningsCode.Location = New System.Drawing.Point(70, 16)
        Me.lblEarningsCode.Name = "lblEarningsCode"
        Me.lblEarningsCode.Size = New System.Drawing.Size(82, 13)
        Me.lblEarningsCode.TabIndex = 20
        Me.lblEarningsCode.Text = "Earnings Code"
        '
        'lblBereav
        '
        Me.lblBereav.AutoSize = True
        Me.lblBereav.Location = New System.Drawing.Point(279, 191)
        Me.lblBereav.Name = "lblBereav"
        Me.lblBereav.Size = New System.Drawing.Size(75, 13)
        Me.lblBereav.TabIndex = 19
        Me.lblBereav.Text = "Bereavement:"
        '
        'lblJury
        '
        Me.lblJury.AutoSize = True
        Me.lblJury.Location = New System.Drawing.Point(279, 152)
        Me.lblJury.Name = "lblJury"
        Me.lblJury.Size = New System.Drawing.Size(57, 13)
        Me.lblJury.TabIndex = 18
        Me.lblJury.Text = "Jury Duty:"
        '
        'lblPTO
        '
        Me.lblPTO.AutoSize = True
        Me.lblPTO.Location = New System.Drawing.Point(279, 113)
        Me.lblPTO.Name = "lblPTO"
        Me.lblPTO.Size = New System.Drawing.Size(27, 13)
        Me.lblPTO.TabIndex = 17
        Me.lblPTO.Text = "PTO"
        '
        'lblSick
        '
        Me.lblSick.AutoSize = True
        Me.lblSick.Location = New System.Drawing.Point(276, 74)
        Me.lblSick.Name = "lblSick"
        Me.lblSick.Size = New System.Drawing.Size(30, 13)
        Me.lblSick.TabIndex = 16
        Me.lblSick.Text = "Sick:"
        '
        'lblHoliday
        '
        Me.lblHoliday.AutoSize = True
        Me.lblHoliday.Location = New System.Drawing.Point(276, 35)
        Me.lblHoliday.Name = "lblHoliday"
        Me.lblHoliday.Size = New System.Drawing.Size(49, 13)
        Me.lblHoliday.TabIndex = 15
        Me.lblHoliday.Text = "Holiday:"
        '
        'lblVacation
        '
        Me.lblVacation.AutoSize = True
        Me.lblVacation.Location = New System.Drawing.Point(6, 191)
        Me.lblVacation.Name = "lblVacation"
        Me.lblVacation.Size = New System.Drawing.Size(54, 13)
        Me.lblVacation.TabIndex = 14
        Me.lblVacation.Text = "Vacation:"
        '
        'lblOT3
        '
        Me.lblOT3.AutoSize = True
        Me.lblOT3.Location = New System.Drawing.Point(6, 152)
        Me.lblOT3.Name = "lblOT3"
        Me.lblOT3.Size = New System.Drawing.Size(34, 13)
        Me.lblOT3.TabIndex = 13
        Me.lblOT3.Text = "OT 3:"
        '
        'lblOT2
        '
        Me.lblOT2.AutoSize = True
        Me.lblOT2.Location = New System.Drawing.Point(6, 113)
        Me.lblOT2.Name = "lblOT2"
        Me.lblOT2.Size = New System.Drawing.Size(34, 13)
        Me.lblOT2.TabIndex = 12
        Me.lblOT2.Text = "OT 2:"
        '
        'lblOT1
        '
        Me.lblOT1.AutoSize = True
        Me.lblOT1.Location = New System.Drawing.Point(6, 74)
        Me.lblOT1.Name = "lblOT1"
        Me.lblOT1.Size = New System.Drawing.Size(34, 13)
        Me.lblOT1.TabIndex = 11
        Me.lblOT1.Text = "OT 1:"
        '
        'lblRegular
        '
        Me.lblRegular.AutoSize = True
        Me.lblRegular.Location = New System.Drawing.Point(6, 35)
        Me.lblRegular.Name = "lblRegular"
        Me.lblRegular.Size = New System.Drawing.Size(50, 13)
        Me.lblRegular.TabIndex = 10
        Me.lblRegular.Text = "Regular:"
        '
        'txtBereav
        '
        Me.txtBereav.Location = New System.Drawing.Point(360, 188)
        Me.txtBereav.Name = "txtBereav"
        Me.txtBereav.Size = New System.Drawing.Size(100, 22)
        Me.txtBereav.TabIndex = 9
        '
        'txtJury
        '
        Me.txtJury.Location = New System.Drawing.Point(360, 149)
        Me.txtJury.Name = "txtJury"
        Me.txtJury.Size = New System.Drawing.Size(100, 22)
        Me.txtJury.TabIndex = 8
        '
        'txtPTO
        '
        Me.txtPTO.Location = New System.Drawing.Point(360, 110)
        Me.txtPTO.Name = "txtPTO"
        Me.txtPTO.Size = New System.Drawing.Size(100, 22)
        Me.txtPTO.TabIndex = 7
        '
        'txtSick
        '
        Me.txtSick.Location = New System.Drawing.Point(360, 71)
        Me.txtSick.Name = "txtSick"
        Me.txtSick.Size = New System.Drawing.Size(100, 22)
        Me.txtSick.TabIndex = 6
        '
        'txtHoliday
        '
        Me.txtHoliday.Location = New System.Drawing.Point(360, 32)
        Me.txtHoliday.Name = "txtHoliday"
        Me.txtHoliday.Size = New System.Drawing.Size(100, 22)
        Me.txtHoliday.TabIndex = 5
        '
        'txtVacation
        '
        Me.txtVacation.Location = New System.Drawing.Point(62, 188)
        Me.txtVacation.Name = "txtVacation"
        Me.txtVacation.Size = New System.Drawing.Size(100, 22)
        Me.txtVacation.TabIndex = 4
        '
        'txtOT3
        '
        Me.txtOT3.Location = New System.Drawing.Point(62, 149)
        Me.txtOT3.Name = "txtOT3"
        Me.txtOT3.Size = New System.Drawing.Size(100, 22)
        Me.txtOT3.TabIndex = 3
        '
        'txtOT2
        '
        Me.txtOT2.Location = New System.Drawing.Point(62, 110)
        Me.txtOT2.Name = "txtOT2"
        Me.txtOT2.Size = New System.Drawing.Size(100, 22)
        Me.txtOT2.TabIndex = 2
        '
        'txtOT1
        '
        Me.txtOT1.Location = New System.Drawing.Point(62, 71)
        Me.txtOT1.Name = "txtOT1"
        Me.txtOT1.Size = New System.Drawing.Size(100, 22)
        Me.txtOT1.TabIndex = 1
        '
        'txtRegular
        '
        Me.txtRegular.Location = New System.Drawing.Point(62, 32)
        Me.txtRegular.Name = "txtRegular"
        Me.txtRegular.Size = New System.Drawing.Size(100, 22)
        Me.txtRegular.TabIndex = 0
        '
        'txtCompIID
        '
        Me.txtCompIID.Location = New System.Drawing.Point(423, 121)
        Me.txtCompIID.Name = "txtCompIID"
        Me.txtCompIID.Size = New System.Drawing.Size(127, 22)
        Me.txtCompIID.TabIndex = 11
        '
        'lblCompIID
        '
        Me.lblCompIID.AutoSize = True
        Me.lblCompIID.Location = New System.Drawing.Point(438, 105)
        Me.lblCompIID.Name = "lblCompIID"
        Me.lblCompIID.Size = New System.Drawing.Size(99, 13)
        Me.lblCompIID.TabIndex = 12
        Me.lblCompIID.Text = "Enter Company ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(602, 81)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(275, 542)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnUpdateCheck
        '
        Me.btnUpdateCheck.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateCheck.Location = New System.Drawing.Point(17, 528)
        Me.btnUpdateCheck.Name = "btnUpdateCheck"
        Me.btnUpdateCheck.Size = New System.Drawing.Size(118, 23)
        Me.btnUpdateCheck.TabIndex = 15
        Me.btnUpdateCheck.Text = "Check For Updates"
        Me.btnUpdateCheck.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 589)
        Me.Controls.Add(Me.btnUpdateCheck)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblCompIID)
        Me.Controls.Add(Me.txtCompIID)
        Me.Controls.Add(Me.grpBoxWageItems)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtboxFileLocation)
        Me.Controls.Add(Me.txtboxFileName)
        Me.Controls.Add(Me.lblFileLocation)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.cboxPayPeriod)
        Me.Controls.Add(Me.cboxCompany)
        Me.Controls.Add(Me.lblPayPeriod)
        Me.Controls.Add(Me.lblCompany)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Run by ADP Export"
        CType(Me.TblCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValsaRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBoxWageItems.ResumeLayout(False)
        Me.grpBoxWageItems.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblPayPeriod As System.Windows.Forms.Label
    Friend WithEvents cboxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents cboxPayPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents txtboxFileName As System.Windows.Forms.TextBox
    Friend WithEvents txtboxFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents fbdFileLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents ValsaRixDataSet As Exp_RunByADP.valsaRixDataSet
    Friend WithEvents TblCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCompanyTableAdapter As Exp_RunByADP.valsaRixDataSetTableAdapters.tblCompanyTableAdapter
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents grpBoxWageItems As System.Windows.Forms.GroupBox
    Friend WithEvents lblBereav As System.Windows.Forms.Label
    Friend WithEvents lblJury As System.Windows.Forms.Label
    Friend WithEvents lblPTO As System.Windows.Forms.Label
    Friend WithEvents lblSick As System.Windows.Forms.Label
    Friend WithEvents lblHoliday As System.Windows.Forms.Label
    Friend WithEvents lblVacation As System.Windows.Forms.Label
    Friend WithEvents lblOT3 As System.Windows.Forms.Label
    Friend WithEvents lblOT2 As System.Windows.Forms.Label
    Friend WithEvents lblOT1 As System.Windows.Forms.Label
    Friend WithEvents lblRegular As System.Windows.Forms.Label
    Friend WithEvents txtBereav As System.Windows.Forms.TextBox
    Friend WithEvents txtJury As System.Windows.Forms.TextBox
    Friend WithEvents txtPTO As System.Windows.Forms.TextBox
    Friend WithEvents txtSick As System.Windows.Forms.TextBox
    Friend WithEvents txtHoliday As System.Windows.Forms.TextBox
    Friend WithEvents txtVacation As System.Windows.Forms.TextBox
    Friend WithEvents txtOT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtOT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRegular As System.Windows.Forms.TextBox
    Friend WithEvents txtCompIID As System.Windows.Forms.TextBox
    Friend WithEvents lblCompIID As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnUpdateCheck As System.Windows.Forms.Button
    Friend WithEvents cboxRegRateCode As System.Windows.Forms.ComboBox
    Friend WithEvents lblRateCode As System.Windows.Forms.Label
    Friend WithEvents lblEarningsCode2 As System.Windows.Forms.Label
    Friend WithEvents lblEarningsCode As System.Windows.Forms.Label
    Friend WithEvents cboxBerRateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxVacRateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxJuryRateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxOT3RateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxPTORateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxOT2RateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxSickRateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cboxOT1RateCode As System.Windows.Forms.ComboBox
    Friend WithEvents lblRateCode2 As System.Windows.Forms.Label
    Friend WithEvents cboxHolRateCode As System.Windows.Forms.ComboBox

End Class
