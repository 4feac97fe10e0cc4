Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.H18 = New System.Windows.Forms.TextBox()
        Me.H17 = New System.Windows.Forms.TextBox()
        Me.H16 = New System.Windows.Forms.TextBox()
        Me.H15 = New System.Windows.Forms.TextBox()
        Me.H14 = New System.Windows.Forms.TextBox()
        Me.H13 = New System.Windows.Forms.TextBox()
        Me.H12 = New System.Windows.Forms.TextBox()
        Me.H11 = New System.Windows.Forms.TextBox()
        Me.H6 = New System.Windows.Forms.TextBox()
        Me.H5 = New System.Windows.Forms.TextBox()
        Me.B6 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.B7 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.B9 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.B8 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B2 = New System.Windows.Forms.TextBox()
        Me.B34 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.B33 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.B22 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B3 = New System.Windows.Forms.TextBox()
        Me.B21 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.B4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B10 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.B32 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.B31 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.B30 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.B29 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.B12 = New System.Windows.Forms.ComboBox()
        Me.B28 = New System.Windows.Forms.NumericUpDown()
        Me.B13 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.B14 = New System.Windows.Forms.ComboBox()
        Me.B27 = New System.Windows.Forms.NumericUpDown()
        Me.B15 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.B16 = New System.Windows.Forms.ComboBox()
        Me.B26 = New System.Windows.Forms.NumericUpDown()
        Me.B17 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.B18 = New System.Windows.Forms.ComboBox()
        Me.B5 = New System.Windows.Forms.ComboBox()
        Me.B19 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.B25 = New System.Windows.Forms.ComboBox()
        Me.B11 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.B24 = New System.Windows.Forms.TextBox()
        Me.B23 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.B20 = New System.Windows.Forms.NumericUpDown()
        Me.H8 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SettingsDataSet = New Repairs_DB.SettingsDataSet()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SettingsTableAdapter = New Repairs_DB.SettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.NewNoteButt = New System.Windows.Forms.Button()
        Me.NotesDataSet = New Repairs_DB.NotesDataSet()
        Me.NotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotesTableAdapter = New Repairs_DB.NotesDataSetTableAdapters.NotesTableAdapter()
        Me.IDDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare1DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare2DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare3DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare4DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare5DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pastebutt = New System.Windows.Forms.Button()
        Me.RenameIMGbutt = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Docsbox = New System.Windows.Forms.GroupBox()
        Me.Checkpanel = New System.Windows.Forms.Panel()
        Me.Checklist = New System.Windows.Forms.Button()
        Me.CheckClosebutt = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Buttons = New System.Windows.Forms.Timer(Me.components)
        Me.DataSheets = New System.Windows.Forms.TabPage()
        Me.OpenWebButt = New System.Windows.Forms.Button()
        Me.LSvalue = New System.Windows.Forms.TextBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DatasheetsDataSet = New Repairs_DB.DatasheetsDataSet()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTableAdapter = New Repairs_DB.DatasheetsDataSetTableAdapters.MainTableAdapter()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare3DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.datasearch = New System.Windows.Forms.TextBox()
        Me.RadioButtonram = New System.Windows.Forms.RadioButton()
        Me.RadioButtoncpu = New System.Windows.Forms.RadioButton()
        Me.RadioButtonlogic = New System.Windows.Forms.RadioButton()
        Me.RadioButtonall = New System.Windows.Forms.RadioButton()
        Me.Datapicbox = New System.Windows.Forms.PictureBox()
        Me.datapicstretch = New System.Windows.Forms.CheckBox()
        Me.Rotate = New System.Windows.Forms.Button()
        Me.AddNewData = New System.Windows.Forms.Button()
        Me.RadioButtonAudio = New System.Windows.Forms.RadioButton()
        Me.Neweditpanel = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TypeDrop = New System.Windows.Forms.ComboBox()
        Me.DipText = New System.Windows.Forms.TextBox()
        Me.Descriptiontext = New System.Windows.Forms.TextBox()
        Me.CodeText = New System.Windows.Forms.TextBox()
        Me.CancelDataButt = New System.Windows.Forms.Button()
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForceUpgradeOnStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteNote = New System.Windows.Forms.Button()
        Me.romspanel = New System.Windows.Forms.Panel()
        Me.editnotebutt = New System.Windows.Forms.Button()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.OpenPicDIR = New System.Windows.Forms.Button()
        Me.MarkCompleteButton = New System.Windows.Forms.Button()
        Me.MarkProgressButt = New System.Windows.Forms.Button()
        Me.MarkAwaitingButt = New System.Windows.Forms.Button()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.RR51 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TotalCost = New System.Windows.Forms.Label()
        Me.numberloggedrepair = New System.Windows.Forms.Label()
        Me.RR50 = New System.Windows.Forms.RichTextBox()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RomToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.B2Drop = New System.Windows.Forms.ComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.h37 = New System.Windows.Forms.TextBox()
        Me.WebsiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReleaseLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideRepairStatus = New System.Windows.Forms.Panel()
        Me.romscount = New System.Windows.Forms.Timer(Me.components)
        Me.age = New System.Windows.Forms.Timer(Me.components)
        Me.PartsDataSet = New Repairs_DB.PartsDataSet()
        Me.PartsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartsTableAdapter = New Repairs_DB.PartsDataSetTableAdapters.PartsTableAdapter()
        Me.GamesDataSet = New Repairs_DB.GamesDataSet()
        Me.GamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GamesTableAdapter = New Repairs_DB.GamesDataSetTableAdapters.GamesTableAdapter()
        Me.RepairsDataSet = New Repairs_DB.RepairsDataSet()
        Me.RepairsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepairsTableAdapter = New Repairs_DB.RepairsDataSetTableAdapters.RepairsTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RomsDataSet = New Repairs_DB.RomsDataSet()
        Me.RomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RomsTableAdapter = New Repairs_DB.RomsDataSetTableAdapters.RomsTableAdapter()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Adddocbutt = New System.Windows.Forms.Button()
        Me.Deletedocbutt = New System.Windows.Forms.Button()
        Me.viewdocbutt = New System.Windows.Forms.Button()
        Me.Docbox = New System.Windows.Forms.ListBox()
        Me.picfilename = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.picdir = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.boardbutt = New System.Windows.Forms.Button()
        Me.piclist = New System.Windows.Forms.ListBox()
        Me.deletepicbutt = New System.Windows.Forms.Button()
        Me.Importimg = New System.Windows.Forms.Button()
        Me.numberfiles = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.nextimg = New System.Windows.Forms.Button()
        Me.prevpic = New System.Windows.Forms.Button()
        Me.repairbutt = New System.Windows.Forms.Button()
        Me.gamename2 = New System.Windows.Forms.Label()
        Me.miscbutt = New System.Windows.Forms.Button()
        Me.screenbutt = New System.Windows.Forms.Button()
        Me.galbutt = New System.Windows.Forms.Button()
        Me.scopebutt = New System.Windows.Forms.Button()
        Me.rombutt = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.picbox = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GameName = New System.Windows.Forms.Label()
        Me.DateRaised = New System.Windows.Forms.Label()
        Me.repairid = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.RR29 = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.RR28 = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.RR27 = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.RR26 = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.RR25 = New System.Windows.Forms.ComboBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.RR42 = New System.Windows.Forms.ComboBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.RR41 = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.RR40 = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.RR39 = New System.Windows.Forms.ComboBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.RR35 = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.RR34 = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.RR33 = New System.Windows.Forms.ComboBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.RR38 = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.RR37 = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.RR36 = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RR32 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.RR31 = New System.Windows.Forms.TextBox()
        Me.RR30 = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.RR10 = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.RR9 = New System.Windows.Forms.ComboBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.RR8 = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.RR7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.RR24 = New System.Windows.Forms.TextBox()
        Me.RR23 = New System.Windows.Forms.TextBox()
        Me.RR22 = New System.Windows.Forms.TextBox()
        Me.RR20 = New System.Windows.Forms.TextBox()
        Me.RR21 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.RR19 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.RR18 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.RR17 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.RR15 = New System.Windows.Forms.TextBox()
        Me.RR16 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RR11 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.RR12 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.RR13 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.RR14 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.SaveRepair = New System.Windows.Forms.Button()
        Me.NewRepair = New System.Windows.Forms.Button()
        Me.DeleteRepair = New System.Windows.Forms.Button()
        Me.EditRepair = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.addrepairpanel = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.RR6 = New System.Windows.Forms.ComboBox()
        Me.RR5 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.RR4 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.RR3 = New System.Windows.Forms.ComboBox()
        Me.RR1 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RR2 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaisedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LasteEditDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastEditTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportedFaultDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseFaultDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartOnOrderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairTime1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairTime2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CapsOKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomsSeatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TracksOkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShortedPinsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VPSUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VBoardDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Minus5VBoardDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VBoardDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WaitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HaltDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefreshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VideoOKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VideoMHZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioOkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GFXVerifyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GFXVoltageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GFXAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPUVerifyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPUVoltageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPUAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AUDIOVerifyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AUDIOVoltageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AUDIOAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPUROMSAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare1DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare2DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare3DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare4DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare5DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.romsbox = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.R11 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.R4 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Addrom = New System.Windows.Forms.Button()
        Me.R10 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.R9 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.R8 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.R7 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.R6 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.R5 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.R3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.R2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.R1 = New System.Windows.Forms.TextBox()
        Me.Deleterom = New System.Windows.Forms.Button()
        Me.Saverom = New System.Windows.Forms.Button()
        Me.Editrom = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffsetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRC32DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRC32BDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHA1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FlukeSigDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChecksumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddInfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdentIMGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare5DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPare6DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Save_Game = New System.Windows.Forms.Button()
        Me.Delete_Game = New System.Windows.Forms.Button()
        Me.Edit_Game = New System.Windows.Forms.Button()
        Me.New_Game = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OriginalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardRevisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardYearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConnectorTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clock5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPU1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPU2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPU3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumberBoardsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoardStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateAddedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AudioAmpDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InMameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GbDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepairStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateLastEditedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Spare10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Searchgames = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Gamebox = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.h36 = New System.Windows.Forms.TextBox()
        Me.b36 = New System.Windows.Forms.NumericUpDown()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.h35 = New System.Windows.Forms.TextBox()
        Me.b35 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.loc8 = New System.Windows.Forms.TextBox()
        Me.loc7 = New System.Windows.Forms.TextBox()
        Me.loc6 = New System.Windows.Forms.TextBox()
        Me.loc5 = New System.Windows.Forms.TextBox()
        Me.loc4 = New System.Windows.Forms.TextBox()
        Me.loc3 = New System.Windows.Forms.TextBox()
        Me.loc2 = New System.Windows.Forms.TextBox()
        Me.loc1 = New System.Windows.Forms.TextBox()
        Me.boardage = New System.Windows.Forms.Label()
        Me.H33 = New System.Windows.Forms.TextBox()
        Me.H31 = New System.Windows.Forms.TextBox()
        Me.H30 = New System.Windows.Forms.TextBox()
        Me.H29 = New System.Windows.Forms.TextBox()
        Me.H28 = New System.Windows.Forms.TextBox()
        Me.H27 = New System.Windows.Forms.TextBox()
        Me.H26 = New System.Windows.Forms.TextBox()
        Me.H25 = New System.Windows.Forms.TextBox()
        Me.H23 = New System.Windows.Forms.TextBox()
        Me.H20 = New System.Windows.Forms.TextBox()
        Me.H21 = New System.Windows.Forms.TextBox()
        Me.H19 = New System.Windows.Forms.TextBox()
        Me.SaveDataButt = New System.Windows.Forms.Button()
        Me.AddDataImage = New System.Windows.Forms.Button()
        Me.DataAddPic = New System.Windows.Forms.PictureBox()
        Me.EditDataButt = New System.Windows.Forms.Button()
        Me.newdataimgtext = New System.Windows.Forms.Label()
        Me.Exitdata = New System.Windows.Forms.Button()
        Me.DeleteDataitem = New System.Windows.Forms.Button()
        Me.adddatasheetbutt = New System.Windows.Forms.Button()
        Me.datasheettext = New System.Windows.Forms.Label()
        Me.Settingsbutt = New System.Windows.Forms.Button()
        Me.Reffullwork = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.refnotworking = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.refpartworking = New System.Windows.Forms.TextBox()
        Me.label255 = New System.Windows.Forms.Label()
        Me.refscrapped = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.refuntested = New System.Windows.Forms.TextBox()
        Me.refcolourpanel = New System.Windows.Forms.Panel()
        Me.PicRomBox = New System.Windows.Forms.PictureBox()
        Me.showrombutt = New System.Windows.Forms.Button()
        Me.dclickmsg = New System.Windows.Forms.Label()
        Me.refrepaircolourpanel = New System.Windows.Forms.Panel()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.refcomplete = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.refinprogress = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.refawaiting = New System.Windows.Forms.TextBox()
        Me.addinfopanel = New System.Windows.Forms.Panel()
        Me.Addinfoclose = New System.Windows.Forms.Button()
        Me.addinfobutt = New System.Windows.Forms.Button()
        Me.SearchPartWorking = New System.Windows.Forms.RadioButton()
        Me.SearchFullyWorking = New System.Windows.Forms.RadioButton()
        Me.SearchNone = New System.Windows.Forms.RadioButton()
        Me.SearchScrapped = New System.Windows.Forms.RadioButton()
        Me.SearchUntested = New System.Windows.Forms.RadioButton()
        Me.SearchNotWorking = New System.Windows.Forms.RadioButton()
        Me.CountText = New System.Windows.Forms.Label()
        Me.needsrepairtext = New System.Windows.Forms.Label()
        Me.RotateBUTT = New System.Windows.Forms.Button()
        Me.calcbutton = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.notestext2 = New System.Windows.Forms.RichTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.notestext1 = New System.Windows.Forms.RichTextBox()
        Me.RR3Front = New System.Windows.Forms.TextBox()
        Me.RR6Front = New System.Windows.Forms.TextBox()
        Me.RadioButtonOther = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRom = New System.Windows.Forms.RadioButton()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Refreshbutt = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.maintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.RepairsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepairsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Docsbox.SuspendLayout()
        CType(Me.picbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Checkpanel.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.refrepaircolourpanel.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.addrepairpanel.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.refcolourpanel.SuspendLayout()
        Me.romsbox.SuspendLayout()
        CType(Me.PicRomBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GamesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gamebox.SuspendLayout()
        Me.HideRepairStatus.SuspendLayout()
        Me.addinfopanel.SuspendLayout()
        Me.romspanel.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.DataSheets.SuspendLayout()
        Me.Neweditpanel.SuspendLayout()
        CType(Me.DataAddPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatasheetsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datapicbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RepairsBindingSource
        '
        Me.RepairsBindingSource.DataMember = "Repairs"
        Me.RepairsBindingSource.DataSource = Me.RepairsDataSet
        '
        'RepairsDataSet
        '
        Me.RepairsDataSet.DataSetName = "RepairsDataSet"
        Me.RepairsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepairsTableAdapter
        '
        Me.RepairsTableAdapter.ClearBeforeFill = True
        '
        'PartsBindingSource
        '
        Me.PartsBindingSource.DataMember = "Parts"
        Me.PartsBindingSource.DataSource = Me.PartsDataSet
        '
        'PartsDataSet
        '
        Me.PartsDataSet.DataSetName = "PartsDataSet"
        Me.PartsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartsTableAdapter
        '
        Me.PartsTableAdapter.ClearBeforeFill = True
        '
        'RomsBindingSource
        '
        Me.RomsBindingSource.DataMember = "Roms"
        Me.RomsBindingSource.DataSource = Me.RomsDataSet
        '
        'RomsDataSet
        '
        Me.RomsDataSet.DataSetName = "RomsDataSet"
        Me.RomsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RomsTableAdapter
        '
        Me.RomsTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'age
        '
        Me.age.Enabled = True
        Me.age.Interval = 500
        '
        'romscount
        '
        Me.romscount.Enabled = True
        Me.romscount.Interval = 500
        '
        'Buttons
        '
        Me.Buttons.Enabled = True
        Me.Buttons.Interval = 500
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Docsbox)
        Me.TabPage2.Controls.Add(Me.gamename2)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.numberfiles)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.piclist)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.OpenPicDIR)
        Me.TabPage2.Controls.Add(Me.Pastebutt)
        Me.TabPage2.Controls.Add(Me.Importimg)
        Me.TabPage2.Controls.Add(Me.RenameIMGbutt)
        Me.TabPage2.Controls.Add(Me.deletepicbutt)
        Me.TabPage2.Controls.Add(Me.RotateBUTT)
        Me.TabPage2.Controls.Add(Me.nextimg)
        Me.TabPage2.Controls.Add(Me.prevpic)
        Me.TabPage2.Controls.Add(Me.picfilename)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.picdir)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.picbox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1318, 720)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Pictures"
        '
        'prevpic
        '
        Me.prevpic.BackgroundImage = My.Resources.Resources.uparrow
        Me.prevpic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.prevpic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.prevpic.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.prevpic.Location = New System.Drawing.Point(3, 585)
        Me.prevpic.Name = "prevpic"
        Me.prevpic.Size = New System.Drawing.Size(70, 70)
        Me.prevpic.TabIndex = 1
        Me.prevpic.UseVisualStyleBackColor = True
        '
        'nextimg
        '
        Me.nextimg.BackgroundImage = My.Resources.Resources.downarrow
        Me.nextimg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nextimg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nextimg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nextimg.Location = New System.Drawing.Point(79, 585)
        Me.nextimg.Name = "nextimg"
        Me.nextimg.Size = New System.Drawing.Size(70, 70)
        Me.nextimg.TabIndex = 2
        Me.nextimg.UseVisualStyleBackColor = True
        '
        'RotateBUTT
        '
        Me.RotateBUTT.BackgroundImage = My.Resources.Resources.rotatebutt
        Me.RotateBUTT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RotateBUTT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RotateBUTT.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RotateBUTT.Location = New System.Drawing.Point(155, 585)
        Me.RotateBUTT.Name = "RotateBUTT"
        Me.RotateBUTT.Size = New System.Drawing.Size(70, 70)
        Me.RotateBUTT.TabIndex = 3
        Me.RotateBUTT.UseVisualStyleBackColor = True
        '
        'deletepicbutt
        '
        Me.deletepicbutt.BackgroundImage = My.Resources.Resources.deleteimgbutton
        Me.deletepicbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.deletepicbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deletepicbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.deletepicbutt.Location = New System.Drawing.Point(231, 585)
        Me.deletepicbutt.Name = "deletepicbutt"
        Me.deletepicbutt.Size = New System.Drawing.Size(70, 70)
        Me.deletepicbutt.TabIndex = 4
        Me.deletepicbutt.UseVisualStyleBackColor = True
        '
        'RenameIMGbutt
        '
        Me.RenameIMGbutt.BackgroundImage = My.Resources.Resources.renamebutton
        Me.RenameIMGbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RenameIMGbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RenameIMGbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RenameIMGbutt.Location = New System.Drawing.Point(307, 585)
        Me.RenameIMGbutt.Name = "RenameIMGbutt"
        Me.RenameIMGbutt.Size = New System.Drawing.Size(70, 70)
        Me.RenameIMGbutt.TabIndex = 5
        Me.RenameIMGbutt.UseVisualStyleBackColor = True
        '
        'Importimg
        '
        Me.Importimg.BackgroundImage = My.Resources.Resources.importbutton
        Me.Importimg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Importimg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Importimg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Importimg.Location = New System.Drawing.Point(383, 585)
        Me.Importimg.Name = "Importimg"
        Me.Importimg.Size = New System.Drawing.Size(70, 70)
        Me.Importimg.TabIndex = 6
        Me.Importimg.UseVisualStyleBackColor = True
        '
        'Pastebutt
        '
        Me.Pastebutt.BackgroundImage = My.Resources.Resources.pastebutton
        Me.Pastebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pastebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pastebutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Pastebutt.Location = New System.Drawing.Point(459, 585)
        Me.Pastebutt.Name = "Pastebutt"
        Me.Pastebutt.Size = New System.Drawing.Size(70, 70)
        Me.Pastebutt.TabIndex = 7
        Me.Pastebutt.UseVisualStyleBackColor = True
        '
        'OpenPicDIR
        '
        Me.OpenPicDIR.BackgroundImage = My.Resources.Resources.OpenDir
        Me.OpenPicDIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenPicDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenPicDIR.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OpenPicDIR.Location = New System.Drawing.Point(535, 585)
        Me.OpenPicDIR.Name = "OpenPicDIR"
        Me.OpenPicDIR.Size = New System.Drawing.Size(70, 70)
        Me.OpenPicDIR.TabIndex = 8
        Me.OpenPicDIR.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label118.Location = New System.Drawing.Point(3, 690)
        '
        'picfilename
        '
        Me.picfilename.AutoSize = True
        Me.picfilename.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.picfilename.Location = New System.Drawing.Point(102, 690)
        Me.picfilename.Name = "picfilename"
        Me.picfilename.Size = New System.Drawing.Size(0, 13)
        Me.picfilename.TabIndex = 9
        Me.picfilename.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.screenbutt)
        Me.GroupBox4.Controls.Add(Me.scopebutt)
        Me.GroupBox4.Controls.Add(Me.rombutt)
        Me.GroupBox4.Controls.Add(Me.repairbutt)
        Me.GroupBox4.Controls.Add(Me.miscbutt)
        Me.GroupBox4.Controls.Add(Me.galbutt)
        Me.GroupBox4.Controls.Add(Me.boardbutt)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox4.Location = New System.Drawing.Point(720, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(590, 100)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Picture Category"
        '
        'boardbutt
        '
        Me.boardbutt.BackgroundImage = My.Resources.Resources.boardfolder
        Me.boardbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.boardbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.boardbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.boardbutt.Location = New System.Drawing.Point(6, 19)
        Me.boardbutt.Name = "boardbutt"
        Me.boardbutt.Size = New System.Drawing.Size(76, 70)
        Me.boardbutt.TabIndex = 11
        Me.boardbutt.UseVisualStyleBackColor = True
        '
        'galbutt
        '
        Me.galbutt.BackgroundImage = My.Resources.Resources.galfolder
        Me.galbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.galbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.galbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.galbutt.Location = New System.Drawing.Point(89, 19)
        Me.galbutt.Name = "galbutt"
        Me.galbutt.Size = New System.Drawing.Size(76, 70)
        Me.galbutt.TabIndex = 12
        Me.galbutt.UseVisualStyleBackColor = True
        '
        'miscbutt
        '
        Me.miscbutt.BackgroundImage = My.Resources.Resources.miscfolder
        Me.miscbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.miscbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.miscbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.miscbutt.Location = New System.Drawing.Point(172, 19)
        Me.miscbutt.Name = "miscbutt"
        Me.miscbutt.Size = New System.Drawing.Size(76, 70)
        Me.miscbutt.TabIndex = 13
        Me.miscbutt.UseVisualStyleBackColor = True
        '
        'repairbutt
        '
        Me.repairbutt.BackgroundImage = My.Resources.Resources.repairfolder
        Me.repairbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.repairbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.repairbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.repairbutt.Location = New System.Drawing.Point(255, 19)
        Me.repairbutt.Name = "repairbutt"
        Me.repairbutt.Size = New System.Drawing.Size(76, 70)
        Me.repairbutt.TabIndex = 14
        Me.repairbutt.UseVisualStyleBackColor = True
        '
        'rombutt
        '
        Me.rombutt.BackgroundImage = My.Resources.Resources.romsfolder
        Me.rombutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rombutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rombutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.rombutt.Location = New System.Drawing.Point(338, 19)
        Me.rombutt.Name = "rombutt"
        Me.rombutt.Size = New System.Drawing.Size(76, 70)
        Me.rombutt.TabIndex = 15
        Me.rombutt.UseVisualStyleBackColor = True
        '
        'scopebutt
        '
        Me.scopebutt.BackgroundImage = My.Resources.Resources.scopefolder
        Me.scopebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.scopebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.scopebutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.scopebutt.Location = New System.Drawing.Point(421, 19)
        Me.scopebutt.Name = "scopebutt"
        Me.scopebutt.Size = New System.Drawing.Size(76, 70)
        Me.scopebutt.TabIndex = 16
        Me.scopebutt.UseVisualStyleBackColor = True
        '
        'screenbutt
        '
        Me.screenbutt.BackgroundImage = My.Resources.Resources.screenfolder
        Me.screenbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.screenbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.screenbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.screenbutt.Location = New System.Drawing.Point(504, 19)
        Me.screenbutt.Name = "screenbutt"
        Me.screenbutt.Size = New System.Drawing.Size(76, 70)
        Me.screenbutt.TabIndex = 17
        Me.screenbutt.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Location = New System.Drawing.Point(720, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 13)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Game :-"
        '
        'gamename2
        '
        Me.gamename2.AutoSize = True
        Me.gamename2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gamename2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.gamename2.Location = New System.Drawing.Point(767, 13)
        Me.gamename2.Name = "gamename2"
        Me.gamename2.Size = New System.Drawing.Size(0, 16)
        Me.gamename2.TabIndex = 19
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label52.Location = New System.Drawing.Point(720, 150)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 13)
        Me.Label52.TabIndex = 20
        Me.Label52.Text = "Pictures :-"
        '
        'piclist
        '
        Me.piclist.FormattingEnabled = True
        Me.piclist.BackColor = System.Drawing.SystemColors.Window
        Me.piclist.Location = New System.Drawing.Point(720, 168)
        Me.piclist.Name = "piclist"
        Me.piclist.Size = New System.Drawing.Size(300, 394)
        Me.piclist.TabIndex = 21
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label51.Location = New System.Drawing.Point(720, 570)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 13)
        Me.Label51.TabIndex = 22
        Me.Label51.Text = "Number Of Files :-"
        '
        'numberfiles
        '
        Me.numberfiles.AutoSize = True
        Me.numberfiles.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.numberfiles.Location = New System.Drawing.Point(818, 570)
        Me.numberfiles.Name = "numberfiles"
        Me.numberfiles.Size = New System.Drawing.Size(13, 13)
        Me.numberfiles.TabIndex = 23
        Me.numberfiles.Text = "0"
        '
        'Docsbox
        '
        Me.Docsbox.Controls.Add(Me.viewdocbutt)
        Me.Docsbox.Controls.Add(Me.Deletedocbutt)
        Me.Docsbox.Controls.Add(Me.Adddocbutt)
        Me.Docsbox.Controls.Add(Me.Docbox)
        Me.Docsbox.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Docsbox.Location = New System.Drawing.Point(1030, 150)
        Me.Docsbox.Name = "Docsbox"
        Me.Docsbox.Size = New System.Drawing.Size(280, 435)
        Me.Docsbox.TabIndex = 24
        Me.Docsbox.TabStop = False
        Me.Docsbox.Text = "Documents"
        '
        'Docbox
        '
        Me.Docbox.FormattingEnabled = True
        Me.Docbox.Location = New System.Drawing.Point(6, 19)
        Me.Docbox.Name = "Docbox"
        Me.Docbox.Size = New System.Drawing.Size(268, 329)
        Me.Docbox.TabIndex = 25
        '
        'Adddocbutt
        '
        Me.Adddocbutt.BackgroundImage = My.Resources.Resources.adddoc
        Me.Adddocbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Adddocbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Adddocbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Adddocbutt.Location = New System.Drawing.Point(6, 357)
        Me.Adddocbutt.Name = "Adddocbutt"
        Me.Adddocbutt.Size = New System.Drawing.Size(70, 70)
        Me.Adddocbutt.TabIndex = 26
        Me.Adddocbutt.UseVisualStyleBackColor = True
        '
        'Deletedocbutt
        '
        Me.Deletedocbutt.BackgroundImage = My.Resources.Resources.deletedoc
        Me.Deletedocbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Deletedocbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Deletedocbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Deletedocbutt.Location = New System.Drawing.Point(82, 357)
        Me.Deletedocbutt.Name = "Deletedocbutt"
        Me.Deletedocbutt.Size = New System.Drawing.Size(70, 70)
        Me.Deletedocbutt.TabIndex = 27
        Me.Deletedocbutt.UseVisualStyleBackColor = True
        '
        'viewdocbutt
        '
        Me.viewdocbutt.BackgroundImage = My.Resources.Resources.viewdoc
        Me.viewdocbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.viewdocbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.viewdocbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.viewdocbutt.Location = New System.Drawing.Point(158, 357)
        Me.viewdocbutt.Name = "viewdocbutt"
        Me.viewdocbutt.Size = New System.Drawing.Size(70, 70)
        Me.viewdocbutt.TabIndex = 28
        Me.viewdocbutt.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label49.Location = New System.Drawing.Point(455, 690)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(255, 13)
        Me.Label49.TabIndex = 29
        Me.Label49.Text = "DOUBLE CLICK IMAGE TO SHOW FULL SCREEN."
        '
        'DataGridView1 to DataGridView5 add no rows of their own: records are added through the boxes.
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToAddRows = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(94, 13)
        Label118.TabIndex = 26
        Label118.Text = "Picture Filename :-"
        '
        'picdir
        '
        picdir.AutoSize = True
        picdir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        picdir.Location = New System.Drawing.Point(102, 670)
        picdir.Name = "picdir"
        picdir.Size = New System.Drawing.Size(45, 13)
        picdir.TabIndex = 25
        picdir.Text = "Label53"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label48.Location = New System.Drawing.Point(3, 670)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(93, 13)
        Label48.TabIndex = 24
        Label48.Text = "Picture Location :-"
        '
        'picbox
        '
        picbox.BackColor = System.Drawing.Color.Black
        picbox.Location = New System.Drawing.Point(3, 6)
        picbox.Name = "picbox"
        picbox.Size = New System.Drawing.Size(707, 567)
        picbox.TabIndex = 0
        picbox.TabStop = False
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.Color.Black
        TabPage3.Controls.Add(Checkpanel)
        TabPage3.Controls.Add(refrepaircolourpanel)
        TabPage3.Controls.Add(GameName)
        TabPage3.Controls.Add(DateRaised)
        TabPage3.Controls.Add(NewRepair)
        TabPage3.Controls.Add(SaveRepair)
        TabPage3.Controls.Add(DeleteRepair)
        TabPage3.Controls.Add(repairid)
        TabPage3.Controls.Add(Label109)
        TabPage3.Controls.Add(GroupBox7)
        TabPage3.Controls.Add(Label66)
        TabPage3.Controls.Add(GroupBox5)
        TabPage3.Controls.Add(EditRepair)
        TabPage3.Controls.Add(Label54)
        TabPage3.Controls.Add(addrepairpanel)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(1318, 720)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Repairs"
        '
        'Checkpanel
        '
        Checkpanel.Controls.Add(CheckClosebutt)
        Checkpanel.Controls.Add(GroupBox10)
        Checkpanel.Controls.Add(GroupBox15)
        Checkpanel.Controls.Add(GroupBox14)
        Checkpanel.Controls.Add(GroupBox16)
        Checkpanel.Controls.Add(GroupBox9)
        Checkpanel.Controls.Add(GroupBox13)
        Checkpanel.Controls.Add(GroupBox11)
        Checkpanel.Controls.Add(GroupBox12)
        Checkpanel.Location = New System.Drawing.Point(0, 3)
        Checkpanel.Name = "Checkpanel"
        Checkpanel.Size = New System.Drawing.Size(203, 36)
        Checkpanel.TabIndex = 2
        '
        'CheckClosebutt
        '
        CheckClosebutt.BackgroundImage = My.Resources.Resources.close
        CheckClosebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CheckClosebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CheckClosebutt.Location = New System.Drawing.Point(1231, 685)
        CheckClosebutt.Name = "CheckClosebutt"
        CheckClosebutt.Size = New System.Drawing.Size(75, 25)
        CheckClosebutt.TabIndex = 53
        CheckClosebutt.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        GroupBox10.Controls.Add(Label85)
        GroupBox10.Controls.Add(Label84)
        GroupBox10.Controls.Add(RR10)
        GroupBox10.Controls.Add(Label83)
        GroupBox10.Controls.Add(RR9)
        GroupBox10.Controls.Add(Label82)
        GroupBox10.Controls.Add(RR8)
        GroupBox10.Controls.Add(Label81)
        GroupBox10.Controls.Add(RR7)
        GroupBox10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox10.Location = New System.Drawing.Point(8, 6)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(196, 146)
        GroupBox10.TabIndex = 41
        GroupBox10.TabStop = False
        GroupBox10.Text = "Visual Inspection"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(6, 111)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(67, 13)
        Label85.TabIndex = 38
        Label85.Text = "(Solder Side)"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(6, 98)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(76, 13)
        Label84.TabIndex = 36
        Label84.Text = "Shorted Pins ?"
        '
        'RR10
        '
        RR10.FormattingEnabled = True
        RR10.Items.AddRange(New Object() {"Yes", "No"})
        RR10.Location = New System.Drawing.Point(92, 103)
        RR10.Name = "RR10"
        RR10.Size = New System.Drawing.Size(63, 21)
        RR10.TabIndex = 35
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Location = New System.Drawing.Point(6, 71)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(67, 13)
        Label83.TabIndex = 34
        Label83.Text = "Tracks OK ?"
        '
        'RR9
        '
        RR9.FormattingEnabled = True
        RR9.Items.AddRange(New Object() {"Yes", "No"})
        RR9.Location = New System.Drawing.Point(92, 68)
        RR9.Name = "RR9"
        RR9.Size = New System.Drawing.Size(63, 21)
        RR9.TabIndex = 33
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(6, 44)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(80, 13)
        Label82.TabIndex = 32
        Label82.Text = "Roms Seated ?"
        '
        'RR8
        '
        RR8.FormattingEnabled = True
        RR8.Items.AddRange(New Object() {"Yes", "No"})
        RR8.Location = New System.Drawing.Point(92, 41)
        RR8.Name = "RR8"
        RR8.Size = New System.Drawing.Size(63, 21)
        RR8.TabIndex = 31
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(6, 18)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(57, 13)
        Label81.TabIndex = 30
        Label81.Text = "Caps Ok ?"
        '
        'RR7
        '
        RR7.FormattingEnabled = True
        RR7.Items.AddRange(New Object() {"Yes", "No"})
        RR7.Location = New System.Drawing.Point(92, 14)
        RR7.Name = "RR7"
        RR7.Size = New System.Drawing.Size(63, 21)
        RR7.TabIndex = 0
        '
        'GroupBox15
        '
        GroupBox15.Controls.Add(Label106)
        GroupBox15.Controls.Add(RR42)
        GroupBox15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox15.Location = New System.Drawing.Point(400, 158)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New System.Drawing.Size(191, 100)
        GroupBox15.TabIndex = 51
        GroupBox15.TabStop = False
        GroupBox15.Text = "CPU / ADDRESS Link"
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Location = New System.Drawing.Point(5, 23)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(100, 13)
        Label106.TabIndex = 50
        Label106.Text = "Address Lines OK ?"
        '
        'RR42
        '
        RR42.FormattingEnabled = True
        RR42.Items.AddRange(New Object() {"Yes", "No"})
        RR42.Location = New System.Drawing.Point(111, 19)
        RR42.Name = "RR42"
        RR42.Size = New System.Drawing.Size(72, 21)
        RR42.TabIndex = 49
        '
        'GroupBox14
        '
        GroupBox14.Controls.Add(Label95)
        GroupBox14.Controls.Add(RR41)
        GroupBox14.Controls.Add(Label96)
        GroupBox14.Controls.Add(RR40)
        GroupBox14.Controls.Add(Label97)
        GroupBox14.Controls.Add(RR39)
        GroupBox14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox14.Location = New System.Drawing.Point(203, 158)
        GroupBox14.Name = "GroupBox14"
        GroupBox14.Size = New System.Drawing.Size(191, 100)
        GroupBox14.TabIndex = 50
        GroupBox14.TabStop = False
        GroupBox14.Text = "Roms Main Audio"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Location = New System.Drawing.Point(7, 72)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(100, 13)
        Label95.TabIndex = 48
        Label95.Text = "Address Line Link ?"
        '
        'RR41
        '
        RR41.FormattingEnabled = True
        RR41.Items.AddRange(New Object() {"Yes", "No", "N/A"})
        RR41.Location = New System.Drawing.Point(113, 69)
        RR41.Name = "RR41"
        RR41.Size = New System.Drawing.Size(72, 21)
        RR41.TabIndex = 47
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Location = New System.Drawing.Point(37, 46)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(70, 13)
        Label96.TabIndex = 46
        Label96.Text = "Voltage OK ?"
        '
        'RR40
        '
        RR40.FormattingEnabled = True
        RR40.Items.AddRange(New Object() {"Yes", "No", "N/A"})
        RR40.Location = New System.Drawing.Point(113, 42)
        RR40.Name = "RR40"
        RR40.Size = New System.Drawing.Size(72, 21)
        RR40.TabIndex = 45
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Location = New System.Drawing.Point(8, 18)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(99, 13)
        Label97.TabIndex = 44
        Label97.Text = "Checked/Verified ?"
        '
        'RR39
        '
        RR39.FormattingEnabled = True
        RR39.Items.AddRange(New Object() {"Yes", "No", "N/A"})
        RR39.Location = New System.Drawing.Point(113, 15)
        RR39.Name = "RR39"
        RR39.Size = New System.Drawing.Size(72, 21)
        RR39.TabIndex = 43
        '
        'GroupBox16
        '
        GroupBox16.Controls.Add(Label108)
        GroupBox16.Controls.Add(RR29)
        GroupBox16.Controls.Add(Label107)
        GroupBox16.Controls.Add(RR28)
        GroupBox16.Controls.Add(Label105)
        GroupBox16.Controls.Add(RR27)
        GroupBox16.Controls.Add(Label104)
        GroupBox16.Controls.Add(RR26)
        GroupBox16.Controls.Add(Label103)
        GroupBox16.Controls.Add(RR25)
        GroupBox16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox16.Location = New System.Drawing.Point(489, 10)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(280, 109)
        GroupBox16.TabIndex = 52
        GroupBox16.TabStop = False
        GroupBox16.Text = "CPU (Watchdog)"
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Location = New System.Drawing.Point(135, 51)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(71, 13)
        Label108.TabIndex = 48
        Label108.Text = "Refresh OK ?"
        '
        'RR29
        '
        RR29.FormattingEnabled = True
        RR29.Items.AddRange(New Object() {"Yes", "No"})
        RR29.Location = New System.Drawing.Point(211, 47)
        RR29.Name = "RR29"
        RR29.Size = New System.Drawing.Size(63, 21)
        RR29.TabIndex = 47
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Location = New System.Drawing.Point(148, 23)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(58, 13)
        Label107.TabIndex = 46
        Label107.Text = "R/W OK ?"
        '
        'RR28
        '
        RR28.FormattingEnabled = True
        RR28.Items.AddRange(New Object() {"Yes", "No"})
        RR28.Location = New System.Drawing.Point(211, 19)
        RR28.Name = "RR28"
        RR28.Size = New System.Drawing.Size(63, 21)
        RR28.TabIndex = 45
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Location = New System.Drawing.Point(6, 78)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(49, 13)
        Label105.TabIndex = 44
        Label105.Text = "Halt HI ?"
        '
        'RR27
        '
        RR27.FormattingEnabled = True
        RR27.Items.AddRange(New Object() {"Yes", "No"})
        RR27.Location = New System.Drawing.Point(69, 74)
        RR27.Name = "RR27"
        RR27.Size = New System.Drawing.Size(63, 21)
        RR27.TabIndex = 43
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Location = New System.Drawing.Point(6, 51)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(52, 13)
        Label104.TabIndex = 42
        Label104.Text = "Wait HI ?"
        '
        'RR26
        '
        RR26.FormattingEnabled = True
        RR26.Items.AddRange(New Object() {"Yes", "No"})
        RR26.Location = New System.Drawing.Point(69, 47)
        RR26.Name = "RR26"
        RR26.Size = New System.Drawing.Size(63, 21)
        RR26.TabIndex = 41
        '
        'Label103
        '
        Label103.AutoSize = True
        Label103.Location = New System.Drawing.Point(6, 24)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(58, 13)
        Label103.TabIndex = 40
        Label103.Text = "Reset HI ?"
        '
        'RR25
        '
        RR25.FormattingEnabled = True
        RR25.Items.AddRange(New Object() {"Yes", "No"})
        RR25.Location = New System.Drawing.Point(69, 20)
        RR25.Name = "RR25"
        RR25.Size = New System.Drawing.Size(63, 21)
        RR25.TabIndex = 39
        '
        'GroupBox9
        '
        GroupBox9.Controls.Add(Label78)
        GroupBox9.Controls.Add(Label77)
        GroupBox9.Controls.Add(Label75)
        GroupBox9.Controls.Add(Label73)
        GroupBox9.Controls.Add(Label72)
        GroupBox9.Controls.Add(RR24)
        GroupBox9.Controls.Add(RR23)
        GroupBox9.Controls.Add(RR22)
        GroupBox9.Controls.Add(RR20)
        GroupBox9.Controls.Add(RR21)
        GroupBox9.Controls.Add(Label102)
        GroupBox9.Controls.Add(Label101)
        GroupBox9.Controls.Add(Label100)
        GroupBox9.Controls.Add(Label99)
        GroupBox9.Controls.Add(Label98)
        GroupBox9.Controls.Add(RR19)
        GroupBox9.Controls.Add(Label79)
        GroupBox9.Controls.Add(RR18)
        GroupBox9.Controls.Add(Label80)
        GroupBox9.Controls.Add(Label74)
        GroupBox9.Controls.Add(RR17)
        GroupBox9.Controls.Add(Label71)
        GroupBox9.Controls.Add(RR15)
        GroupBox9.Controls.Add(RR16)
        GroupBox9.Controls.Add(Label76)
        GroupBox9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox9.Location = New System.Drawing.Point(211, 10)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(270, 142)
        GroupBox9.TabIndex = 40
        GroupBox9.TabStop = False
        GroupBox9.Text = "Clocks"
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(133, 120)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(18, 13)
        Label78.TabIndex = 59
        Label78.Text = "@"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(133, 94)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(18, 13)
        Label77.TabIndex = 58
        Label77.Text = "@"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(133, 68)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(18, 13)
        Label75.TabIndex = 57
        Label75.Text = "@"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(133, 42)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(18, 13)
        Label73.TabIndex = 56
        Label73.Text = "@"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(133, 16)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(18, 13)
        Label72.TabIndex = 55
        Label72.Text = "@"
        '
        'RR24
        '
        RR24.Location = New System.Drawing.Point(157, 117)
        RR24.Name = "RR24"
        RR24.Size = New System.Drawing.Size(71, 20)
        RR24.TabIndex = 53
        '
        'RR23
        '
        RR23.Location = New System.Drawing.Point(157, 91)
        RR23.Name = "RR23"
        RR23.Size = New System.Drawing.Size(71, 20)
        RR23.TabIndex = 54
        '
        'RR22
        '
        RR22.Location = New System.Drawing.Point(157, 65)
        RR22.Name = "RR22"
        RR22.Size = New System.Drawing.Size(71, 20)
        RR22.TabIndex = 50
        '
        'RR20
        '
        RR20.Location = New System.Drawing.Point(157, 13)
        RR20.Name = "RR20"
        RR20.Size = New System.Drawing.Size(71, 20)
        RR20.TabIndex = 51
        '
        'RR21
        '
        RR21.Location = New System.Drawing.Point(157, 39)
        RR21.Name = "RR21"
        RR21.Size = New System.Drawing.Size(71, 20)
        RR21.TabIndex = 52
        '
        'Label102
        '
        Label102.AutoSize = True
        Label102.Location = New System.Drawing.Point(234, 120)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(28, 13)
        Label102.TabIndex = 49
        Label102.Text = "LOC"
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Location = New System.Drawing.Point(234, 94)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(28, 13)
        Label101.TabIndex = 48
        Label101.Text = "LOC"
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.Location = New System.Drawing.Point(234, 68)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(28, 13)
        Label100.TabIndex = 47
        Label100.Text = "LOC"
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.Location = New System.Drawing.Point(234, 42)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(28, 13)
        Label99.TabIndex = 46
        Label99.Text = "LOC"
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Location = New System.Drawing.Point(234, 16)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(28, 13)
        Label98.TabIndex = 45
        Label98.Text = "LOC"
        '
        'RR19
        '
        RR19.Location = New System.Drawing.Point(56, 117)
        RR19.Name = "RR19"
        RR19.Size = New System.Drawing.Size(71, 20)
        RR19.TabIndex = 40
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Location = New System.Drawing.Point(7, 120)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(43, 13)
        Label79.TabIndex = 39
        Label79.Text = "Clock 1"
        '
        'RR18
        '
        RR18.Location = New System.Drawing.Point(56, 91)
        RR18.Name = "RR18"
        RR18.Size = New System.Drawing.Size(71, 20)
        RR18.TabIndex = 43
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(7, 94)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(43, 13)
        Label80.TabIndex = 42
        Label80.Text = "Clock 1"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Location = New System.Drawing.Point(7, 16)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(43, 13)
        Label74.TabIndex = 33
        Label74.Text = "Clock 1"
        '
        'RR17
        '
        RR17.Location = New System.Drawing.Point(56, 65)
        RR17.Name = "RR17"
        RR17.Size = New System.Drawing.Size(71, 20)
        RR17.TabIndex = 31
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(7, 68)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(43, 13)
        Label71.TabIndex = 30
        Label71.Text = "Clock 1"
        '
        'RR15
        '
        RR15.Location = New System.Drawing.Point(56, 13)
        RR15.Name = "RR15"
        RR15.Size = New System.Drawing.Size(71, 20)
        RR15.TabIndex = 34
        '
        'RR16
        '
        RR16.Location = New System.Drawing.Point(56, 39)
        RR16.Name = "RR16"
        RR16.Size = New System.Drawing.Size(71, 20)
        RR16.TabIndex = 37
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(7, 42)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(43, 13)
        Label76.TabIndex = 36
        Label76.Text = "Clock 1"
        '
        'GroupBox13
        '
        GroupBox13.Controls.Add(Label92)
        GroupBox13.Controls.Add(RR35)
        GroupBox13.Controls.Add(Label93)
        GroupBox13.Controls.Add(RR34)
        GroupBox13.Controls.Add(Label94)
        GroupBox13.Controls.Add(RR33)
        GroupBox13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox13.Location = New System.Drawing.Point(8, 158)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(189, 100)
        GroupBox13.TabIndex = 49
        GroupBox13.TabStop = False
        GroupBox13.Text = "Roms Main GFX"
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Location = New System.Drawing.Point(5, 69)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(100, 13)
        Label92.TabIndex = 48
        Label92.Text = "Address Line Link ?"
        '
        'RR35
        '
        RR35.FormattingEnabled = True
        RR35.Items.AddRange(New Object() {"Yes", "No"})
        RR35.Location = New System.Drawing.Point(111, 66)
        RR35.Name = "RR35"
        RR35.Size = New System.Drawing.Size(72, 21)
        RR35.TabIndex = 47
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.Location = New System.Drawing.Point(35, 43)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(70, 13)
        Label93.TabIndex = 46
        Label93.Text = "Voltage OK ?"
        '
        'RR34
        '
        RR34.FormattingEnabled = True
        RR34.Items.AddRange(New Object() {"Yes", "No"})
        RR34.Location = New System.Drawing.Point(111, 39)
        RR34.Name = "RR34"
        RR34.Size = New System.Drawing.Size(72, 21)
        RR34.TabIndex = 45
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(5, 15)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(99, 13)
        Label94.TabIndex = 44
        Label94.Text = "Checked/Verified ?"
        '
        'RR33
        '
        RR33.FormattingEnabled = True
        RR33.Items.AddRange(New Object() {"Yes", "No", "Mask", "N/A"})
        RR33.Location = New System.Drawing.Point(111, 12)
        RR33.Name = "RR33"
        RR33.Size = New System.Drawing.Size(72, 21)
        RR33.TabIndex = 43
        '
        'GroupBox11
        '
        GroupBox11.Controls.Add(RR32)
        GroupBox11.Controls.Add(Label88)
        GroupBox11.Controls.Add(Label87)
        GroupBox11.Controls.Add(RR31)
        GroupBox11.Controls.Add(RR30)
        GroupBox11.Controls.Add(Label86)
        GroupBox11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox11.Location = New System.Drawing.Point(775, 9)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(191, 103)
        GroupBox11.TabIndex = 42
        GroupBox11.TabStop = False
        GroupBox11.Text = "Video / Audio"
        '
        'RR32
        '
        RR32.Location = New System.Drawing.Point(99, 68)
        RR32.Name = "RR32"
        RR32.Size = New System.Drawing.Size(71, 20)
        RR32.TabIndex = 42
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(32, 71)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(61, 13)
        Label88.TabIndex = 41
        Label88.Text = "Audio OK ?"
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(6, 18)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(87, 13)
        Label87.TabIndex = 40
        Label87.Text = "Showing Video ?"
        '
        'RR31
        '
        RR31.Location = New System.Drawing.Point(99, 42)
        RR31.Name = "RR31"
        RR31.Size = New System.Drawing.Size(71, 20)
        RR31.TabIndex = 31
        '
        'RR30
        '
        RR30.FormattingEnabled = True
        RR30.Items.AddRange(New Object() {"Yes", "No"})
        RR30.Location = New System.Drawing.Point(99, 15)
        RR30.Name = "RR30"
        RR30.Size = New System.Drawing.Size(72, 21)
        RR30.TabIndex = 39
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(36, 45)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(57, 13)
        Label86.TabIndex = 30
        Label86.Text = "Video Mhz"
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(Label91)
        GroupBox12.Controls.Add(RR38)
        GroupBox12.Controls.Add(Label90)
        GroupBox12.Controls.Add(RR37)
        GroupBox12.Controls.Add(Label89)
        GroupBox12.Controls.Add(RR36)
        GroupBox12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox12.Location = New System.Drawing.Point(972, 9)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(189, 100)
        GroupBox12.TabIndex = 43
        GroupBox12.TabStop = False
        GroupBox12.Text = "Roms CPU"
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Location = New System.Drawing.Point(3, 71)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(100, 13)
        Label91.TabIndex = 48
        Label91.Text = "Address Line Link ?"
        '
        'RR38
        '
        RR38.FormattingEnabled = True
        RR38.Items.AddRange(New Object() {"Yes", "No"})
        RR38.Location = New System.Drawing.Point(109, 68)
        RR38.Name = "RR38"
        RR38.Size = New System.Drawing.Size(72, 21)
        RR38.TabIndex = 47
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Location = New System.Drawing.Point(33, 45)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(70, 13)
        Label90.TabIndex = 46
        Label90.Text = "Voltage OK ?"
        '
        'RR37
        '
        RR37.FormattingEnabled = True
        RR37.Items.AddRange(New Object() {"Yes", "No"})
        RR37.Location = New System.Drawing.Point(109, 41)
        RR37.Name = "RR37"
        RR37.Size = New System.Drawing.Size(72, 21)
        RR37.TabIndex = 45
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Location = New System.Drawing.Point(4, 17)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(99, 13)
        Label89.TabIndex = 44
        Label89.Text = "Checked/Verified ?"
        '
        'RR36
        '
        RR36.FormattingEnabled = True
        RR36.Items.AddRange(New Object() {"Yes", "No"})
        RR36.Location = New System.Drawing.Point(109, 14)
        RR36.Name = "RR36"
        RR36.Size = New System.Drawing.Size(72, 21)
        RR36.TabIndex = 43
        '
        'refrepaircolourpanel
        '
        refrepaircolourpanel.Controls.Add(Label128)
        refrepaircolourpanel.Controls.Add(refcomplete)
        refrepaircolourpanel.Controls.Add(Label127)
        refrepaircolourpanel.Controls.Add(refinprogress)
        refrepaircolourpanel.Controls.Add(Label126)
        refrepaircolourpanel.Controls.Add(refawaiting)
        refrepaircolourpanel.Location = New System.Drawing.Point(6, 669)
        refrepaircolourpanel.Name = "refrepaircolourpanel"
        refrepaircolourpanel.Size = New System.Drawing.Size(277, 47)
        refrepaircolourpanel.TabIndex = 27
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label128.Location = New System.Drawing.Point(188, 27)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(51, 13)
        Label128.TabIndex = 5
        Label128.Text = "Complete"
        '
        'refcomplete
        '
        refcomplete.Location = New System.Drawing.Point(181, 4)
        refcomplete.Name = "refcomplete"
        refcomplete.Size = New System.Drawing.Size(70, 20)
        refcomplete.TabIndex = 4
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label127.Location = New System.Drawing.Point(98, 27)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(60, 13)
        Label127.TabIndex = 3
        Label127.Text = "In Progress"
        '
        'refinprogress
        '
        refinprogress.Location = New System.Drawing.Point(94, 4)
        refinprogress.Name = "refinprogress"
        refinprogress.Size = New System.Drawing.Size(70, 20)
        refinprogress.TabIndex = 2
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label126.Location = New System.Drawing.Point(2, 27)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(81, 13)
        Label126.TabIndex = 1
        Label126.Text = "Awaiting Repair"
        '
        'refawaiting
        '
        refawaiting.Location = New System.Drawing.Point(8, 4)
        refawaiting.Name = "refawaiting"
        refawaiting.Size = New System.Drawing.Size(70, 20)
        refawaiting.TabIndex = 0
        '
        'GameName
        '
        GameName.AutoSize = True
        GameName.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GameName.Location = New System.Drawing.Point(93, 9)
        GameName.Name = "GameName"
        GameName.Size = New System.Drawing.Size(63, 13)
        GameName.TabIndex = 26
        GameName.Text = "GameName"
        '
        'DateRaised
        '
        DateRaised.AutoSize = True
        DateRaised.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DateRaised.Location = New System.Drawing.Point(1103, 9)
        DateRaised.Name = "DateRaised"
        DateRaised.Size = New System.Drawing.Size(63, 13)
        DateRaised.TabIndex = 25
        DateRaised.Text = "DateRaised"
        '
        'NewRepair
        '
        NewRepair.BackColor = System.Drawing.Color.Black
        NewRepair.BackgroundImage = My.Resources.Resources.addrepair
        NewRepair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        NewRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        NewRepair.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        NewRepair.Location = New System.Drawing.Point(7, 178)
        NewRepair.Name = "NewRepair"
        NewRepair.Size = New System.Drawing.Size(96, 43)
        NewRepair.TabIndex = 2
        NewRepair.UseVisualStyleBackColor = False
        '
        'SaveRepair
        '
        SaveRepair.BackColor = System.Drawing.Color.Black
        SaveRepair.BackgroundImage = My.Resources.Resources.saverepair
        SaveRepair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        SaveRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SaveRepair.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        SaveRepair.Location = New System.Drawing.Point(197, 178)
        SaveRepair.Name = "SaveRepair"
        SaveRepair.Size = New System.Drawing.Size(96, 43)
        SaveRepair.TabIndex = 5
        SaveRepair.UseVisualStyleBackColor = False
        '
        'DeleteRepair
        '
        DeleteRepair.BackColor = System.Drawing.Color.Black
        DeleteRepair.BackgroundImage = My.Resources.Resources.deleterepair
        DeleteRepair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        DeleteRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DeleteRepair.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DeleteRepair.Location = New System.Drawing.Point(529, 178)
        DeleteRepair.Name = "DeleteRepair"
        DeleteRepair.Size = New System.Drawing.Size(96, 43)
        DeleteRepair.TabIndex = 4
        DeleteRepair.UseVisualStyleBackColor = False
        '
        'repairid
        '
        repairid.AutoSize = True
        repairid.ForeColor = System.Drawing.SystemColors.ControlLightLight
        repairid.Location = New System.Drawing.Point(677, 9)
        repairid.Name = "repairid"
        repairid.Size = New System.Drawing.Size(49, 13)
        repairid.TabIndex = 24
        repairid.Text = "RepairID"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label109.Location = New System.Drawing.Point(616, 9)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(61, 13)
        Label109.TabIndex = 23
        Label109.Text = "Repair ID :-"
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(editnotebutt)
        GroupBox7.Controls.Add(DeleteNote)
        GroupBox7.Controls.Add(Checklist)
        GroupBox7.Controls.Add(DataGridView5)
        GroupBox7.Controls.Add(NewNoteButt)
        GroupBox7.Controls.Add(GroupBox3)
        GroupBox7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox7.Location = New System.Drawing.Point(631, 25)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(684, 638)
        GroupBox7.TabIndex = 20
        GroupBox7.TabStop = False
        GroupBox7.Text = "Repair Description ( Please give full description with location )"
        '
        'editnotebutt
        '
        editnotebutt.BackgroundImage = My.Resources.Resources.editnotebutton
        editnotebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        editnotebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        editnotebutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        editnotebutt.Location = New System.Drawing.Point(91, 562)
        editnotebutt.Name = "editnotebutt"
        editnotebutt.Size = New System.Drawing.Size(75, 70)
        editnotebutt.TabIndex = 41
        editnotebutt.UseVisualStyleBackColor = True
        '
        'DeleteNote
        '
        DeleteNote.BackgroundImage = My.Resources.Resources.deletenote
        DeleteNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        DeleteNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DeleteNote.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DeleteNote.Location = New System.Drawing.Point(329, 562)
        DeleteNote.Name = "DeleteNote"
        DeleteNote.Size = New System.Drawing.Size(70, 70)
        DeleteNote.TabIndex = 40
        DeleteNote.UseVisualStyleBackColor = True
        '
        'Checklist
        '
        Checklist.BackgroundImage = My.Resources.Resources.checklist
        Checklist.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Checklist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Checklist.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Checklist.Location = New System.Drawing.Point(600, 562)
        Checklist.Name = "Checklist"
        Checklist.Size = New System.Drawing.Size(70, 70)
        Checklist.TabIndex = 6
        Checklist.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        DataGridView5.AutoGenerateColumns = False
        DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {IDDataGridViewTextBoxColumn4, RepairIDDataGridViewTextBoxColumn2, DateTimeDataGridViewTextBoxColumn, NoteDataGridViewTextBoxColumn, Spare1DataGridViewTextBoxColumn4, Spare2DataGridViewTextBoxColumn4, Spare3DataGridViewTextBoxColumn4, Spare4DataGridViewTextBoxColumn4, Spare5DataGridViewTextBoxColumn4})
        DataGridView5.DataSource = NotesBindingSource
        DataGridView5.Location = New System.Drawing.Point(15, 29)
        DataGridView5.Name = "DataGridView5"
        DataGridView5.Size = New System.Drawing.Size(655, 527)
        DataGridView5.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn4
        '
        IDDataGridViewTextBoxColumn4.DataPropertyName = "ID"
        IDDataGridViewTextBoxColumn4.HeaderText = "ID"
        IDDataGridViewTextBoxColumn4.Name = "IDDataGridViewTextBoxColumn4"
        '
        'RepairIDDataGridViewTextBoxColumn2
        '
        RepairIDDataGridViewTextBoxColumn2.DataPropertyName = "Repair_ID"
        RepairIDDataGridViewTextBoxColumn2.HeaderText = "Repair_ID"
        RepairIDDataGridViewTextBoxColumn2.Name = "RepairIDDataGridViewTextBoxColumn2"
        '
        'DateTimeDataGridViewTextBoxColumn
        '
        DateTimeDataGridViewTextBoxColumn.DataPropertyName = "Date_Time"
        DateTimeDataGridViewTextBoxColumn.HeaderText = "Date_Time"
        DateTimeDataGridViewTextBoxColumn.Name = "DateTimeDataGridViewTextBoxColumn"
        '
        'NoteDataGridViewTextBoxColumn
        '
        NoteDataGridViewTextBoxColumn.DataPropertyName = "Note"
        NoteDataGridViewTextBoxColumn.HeaderText = "Note"
        NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        '
        'Spare1DataGridViewTextBoxColumn4
        '
        Spare1DataGridViewTextBoxColumn4.DataPropertyName = "Spare1"
        Spare1DataGridViewTextBoxColumn4.HeaderText = "Spare1"
        Spare1DataGridViewTextBoxColumn4.Name = "Spare1DataGridViewTextBoxColumn4"
        '
        'Spare2DataGridViewTextBoxColumn4
        '
        Spare2DataGridViewTextBoxColumn4.DataPropertyName = "Spare2"
        Spare2DataGridViewTextBoxColumn4.HeaderText = "Spare2"
        Spare2DataGridViewTextBoxColumn4.Name = "Spare2DataGridViewTextBoxColumn4"
        '
        'Spare3DataGridViewTextBoxColumn4
        '
        Spare3DataGridViewTextBoxColumn4.DataPropertyName = "Spare3"
        Spare3DataGridViewTextBoxColumn4.HeaderText = "Spare3"
        Spare3DataGridViewTextBoxColumn4.Name = "Spare3DataGridViewTextBoxColumn4"
        '
        'Spare4DataGridViewTextBoxColumn4
        '
        Spare4DataGridViewTextBoxColumn4.DataPropertyName = "Spare4"
        Spare4DataGridViewTextBoxColumn4.HeaderText = "Spare4"
        Spare4DataGridViewTextBoxColumn4.Name = "Spare4DataGridViewTextBoxColumn4"
        '
        'Spare5DataGridViewTextBoxColumn4
        '
        Spare5DataGridViewTextBoxColumn4.DataPropertyName = "Spare5"
        Spare5DataGridViewTextBoxColumn4.HeaderText = "Spare5"
        Spare5DataGridViewTextBoxColumn4.Name = "Spare5DataGridViewTextBoxColumn4"
        '
        'NotesBindingSource
        '
        NotesBindingSource.DataMember = "Notes"
        NotesBindingSource.DataSource = NotesDataSet
        '
        'NotesDataSet
        '
        NotesDataSet.DataSetName = "NotesDataSet"
        NotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NewNoteButt
        '
        NewNoteButt.BackgroundImage = My.Resources.Resources.addnote
        NewNoteButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        NewNoteButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        NewNoteButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        NewNoteButt.Location = New System.Drawing.Point(15, 562)
        NewNoteButt.Name = "NewNoteButt"
        NewNoteButt.Size = New System.Drawing.Size(70, 70)
        NewNoteButt.TabIndex = 0
        NewNoteButt.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(RR11)
        GroupBox3.Controls.Add(Label67)
        GroupBox3.Controls.Add(RR12)
        GroupBox3.Controls.Add(Label68)
        GroupBox3.Controls.Add(RR13)
        GroupBox3.Controls.Add(Label69)
        GroupBox3.Controls.Add(RR14)
        GroupBox3.Controls.Add(Label70)
        GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox3.Location = New System.Drawing.Point(49, 97)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(163, 136)
        GroupBox3.TabIndex = 39
        GroupBox3.TabStop = False
        GroupBox3.Text = "Power"
        '
        'RR11
        '
        RR11.Location = New System.Drawing.Point(84, 19)
        RR11.Name = "RR11"
        RR11.Size = New System.Drawing.Size(71, 20)
        RR11.TabIndex = 23
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(7, 22)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(59, 13)
        Label67.TabIndex = 21
        Label67.Text = "5V @ PSU"
        '
        'RR12
        '
        RR12.Location = New System.Drawing.Point(84, 46)
        RR12.Name = "RR12"
        RR12.Size = New System.Drawing.Size(71, 20)
        RR12.TabIndex = 25
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Location = New System.Drawing.Point(7, 49)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(65, 13)
        Label68.TabIndex = 24
        Label68.Text = "5V @ Board"
        '
        'RR13
        '
        RR13.Location = New System.Drawing.Point(84, 72)
        RR13.Name = "RR13"
        RR13.Size = New System.Drawing.Size(71, 20)
        RR13.TabIndex = 27
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(7, 75)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(68, 13)
        Label69.TabIndex = 26
        Label69.Text = "-5V @ Board"
        '
        'RR14
        '
        RR14.Location = New System.Drawing.Point(84, 98)
        RR14.Name = "RR14"
        RR14.Size = New System.Drawing.Size(71, 20)
        RR14.TabIndex = 29
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(7, 101)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(71, 13)
        Label70.TabIndex = 28
        Label70.Text = "12V @ Board"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label66.Location = New System.Drawing.Point(1025, 9)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(75, 13)
        Label66.TabIndex = 19
        Label66.Text = "Date Raised :-"
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(TotalCost)
        GroupBox5.Controls.Add(numberloggedrepair)
        GroupBox5.Controls.Add(MarkProgressButt)
        GroupBox5.Controls.Add(MarkAwaitingButt)
        GroupBox5.Controls.Add(MarkCompleteButton)
        GroupBox5.Controls.Add(DataGridView3)
        GroupBox5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        GroupBox5.Location = New System.Drawing.Point(3, 227)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(622, 436)
        GroupBox5.TabIndex = 15
        GroupBox5.TabStop = False
        GroupBox5.Text = "Repairs"
        '
        'TotalCost
        '
        TotalCost.AutoSize = True
        TotalCost.Location = New System.Drawing.Point(474, 409)
        TotalCost.Name = "TotalCost"
        TotalCost.Size = New System.Drawing.Size(51, 13)
        TotalCost.TabIndex = 6
        TotalCost.Text = "Label137"
        '
        'numberloggedrepair
        '
        numberloggedrepair.AutoSize = True
        numberloggedrepair.Location = New System.Drawing.Point(396, 383)
        numberloggedrepair.Name = "numberloggedrepair"
        numberloggedrepair.Size = New System.Drawing.Size(47, 13)
        numberloggedrepair.TabIndex = 5
        numberloggedrepair.Text = "No Data"
        '
        'MarkProgressButt
        '
        MarkProgressButt.BackgroundImage = My.Resources.Resources.markjobinprogress
        MarkProgressButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MarkProgressButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MarkProgressButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        MarkProgressButt.Location = New System.Drawing.Point(264, 380)
        MarkProgressButt.Name = "MarkProgressButt"
        MarkProgressButt.Size = New System.Drawing.Size(100, 50)
        MarkProgressButt.TabIndex = 4
        MarkProgressButt.UseVisualStyleBackColor = True
        '
        'MarkAwaitingButt
        '
        MarkAwaitingButt.BackgroundImage = My.Resources.Resources.markjobawaiting
        MarkAwaitingButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MarkAwaitingButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MarkAwaitingButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        MarkAwaitingButt.Location = New System.Drawing.Point(135, 380)
        MarkAwaitingButt.Name = "MarkAwaitingButt"
        MarkAwaitingButt.Size = New System.Drawing.Size(100, 50)
        MarkAwaitingButt.TabIndex = 3
        MarkAwaitingButt.UseVisualStyleBackColor = True
        '
        'MarkCompleteButton
        '
        MarkCompleteButton.BackgroundImage = My.Resources.Resources.markascomplete
        MarkCompleteButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MarkCompleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MarkCompleteButton.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        MarkCompleteButton.Location = New System.Drawing.Point(4, 382)
        MarkCompleteButton.Name = "MarkCompleteButton"
        MarkCompleteButton.Size = New System.Drawing.Size(100, 50)
        MarkCompleteButton.TabIndex = 2
        MarkCompleteButton.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        DataGridView3.AutoGenerateColumns = False
        DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {IDDataGridViewTextBoxColumn3, BoardIDDataGridViewTextBoxColumn, RepairIDDataGridViewTextBoxColumn1, RaisedDateDataGridViewTextBoxColumn, LasteEditDateDataGridViewTextBoxColumn, LastEditTimeDataGridViewTextBoxColumn, CurrentStatusDataGridViewTextBoxColumn, ReportedFaultDataGridViewTextBoxColumn, BaseFaultDataGridViewTextBoxColumn, PartOnOrderDataGridViewTextBoxColumn, RepairTime1DataGridViewTextBoxColumn, RepairTime2DataGridViewTextBoxColumn, RepairDescriptionDataGridViewTextBoxColumn, CapsOKDataGridViewTextBoxColumn, RomsSeatedDataGridViewTextBoxColumn, TracksOkDataGridViewTextBoxColumn, ShortedPinsDataGridViewTextBoxColumn, VPSUDataGridViewTextBoxColumn, VBoardDataGridViewTextBoxColumn, Minus5VBoardDataGridViewTextBoxColumn, VBoardDataGridViewTextBoxColumn1, Clock1DataGridViewTextBoxColumn1, Clock2DataGridViewTextBoxColumn1, Clock3DataGridViewTextBoxColumn1, Clock4DataGridViewTextBoxColumn1, Clock5DataGridViewTextBoxColumn1, ResetDataGridViewTextBoxColumn, WaitDataGridViewTextBoxColumn, HaltDataGridViewTextBoxColumn, RWDataGridViewTextBoxColumn, RefreshDataGridViewTextBoxColumn, VideoOKDataGridViewTextBoxColumn, VideoMHZDataGridViewTextBoxColumn, AudioOkDataGridViewTextBoxColumn, GFXVerifyDataGridViewTextBoxColumn, GFXVoltageDataGridViewTextBoxColumn, GFXAddressDataGridViewTextBoxColumn, CPUVerifyDataGridViewTextBoxColumn, CPUVoltageDataGridViewTextBoxColumn, CPUAddressDataGridViewTextBoxColumn, AUDIOVerifyDataGridViewTextBoxColumn, AUDIOVoltageDataGridViewTextBoxColumn, AUDIOAddressDataGridViewTextBoxColumn, CPUROMSAddressDataGridViewTextBoxColumn, Spare1DataGridViewTextBoxColumn3, Spare2DataGridViewTextBoxColumn3, Spare3DataGridViewTextBoxColumn3, Spare4DataGridViewTextBoxColumn3, Spare5DataGridViewTextBoxColumn3})
        DataGridView3.DataSource = RepairsBindingSource
        DataGridView3.Location = New System.Drawing.Point(3, 19)
        DataGridView3.Name = "DataGridView3"
        DataGridView3.Size = New System.Drawing.Size(610, 355)
        DataGridView3.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn3
        '
        IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        '
        'BoardIDDataGridViewTextBoxColumn
        '
        BoardIDDataGridViewTextBoxColumn.DataPropertyName = "Board_ID"
        BoardIDDataGridViewTextBoxColumn.HeaderText = "Board_ID"
        BoardIDDataGridViewTextBoxColumn.Name = "BoardIDDataGridViewTextBoxColumn"
        '
        'RepairIDDataGridViewTextBoxColumn1
        '
        RepairIDDataGridViewTextBoxColumn1.DataPropertyName = "Repair_ID"
        RepairIDDataGridViewTextBoxColumn1.HeaderText = "Repair_ID"
        RepairIDDataGridViewTextBoxColumn1.Name = "RepairIDDataGridViewTextBoxColumn1"
        '
        'RaisedDateDataGridViewTextBoxColumn
        '
        RaisedDateDataGridViewTextBoxColumn.DataPropertyName = "Raised_Date"
        RaisedDateDataGridViewTextBoxColumn.HeaderText = "Raised_Date"
        RaisedDateDataGridViewTextBoxColumn.Name = "RaisedDateDataGridViewTextBoxColumn"
        '
        'LasteEditDateDataGridViewTextBoxColumn
        '
        LasteEditDateDataGridViewTextBoxColumn.DataPropertyName = "Laste_Edit_Date"
        LasteEditDateDataGridViewTextBoxColumn.HeaderText = "Laste_Edit_Date"
        LasteEditDateDataGridViewTextBoxColumn.Name = "LasteEditDateDataGridViewTextBoxColumn"
        '
        'LastEditTimeDataGridViewTextBoxColumn
        '
        LastEditTimeDataGridViewTextBoxColumn.DataPropertyName = "Last_Edit_Time"
        LastEditTimeDataGridViewTextBoxColumn.HeaderText = "Last_Edit_Time"
        LastEditTimeDataGridViewTextBoxColumn.Name = "LastEditTimeDataGridViewTextBoxColumn"
        '
        'CurrentStatusDataGridViewTextBoxColumn
        '
        CurrentStatusDataGridViewTextBoxColumn.DataPropertyName = "Current_Status"
        CurrentStatusDataGridViewTextBoxColumn.HeaderText = "Current_Status"
        CurrentStatusDataGridViewTextBoxColumn.Name = "CurrentStatusDataGridViewTextBoxColumn"
        '
        'ReportedFaultDataGridViewTextBoxColumn
        '
        ReportedFaultDataGridViewTextBoxColumn.DataPropertyName = "Reported_Fault"
        ReportedFaultDataGridViewTextBoxColumn.HeaderText = "Reported_Fault"
        ReportedFaultDataGridViewTextBoxColumn.Name = "ReportedFaultDataGridViewTextBoxColumn"
        '
        'BaseFaultDataGridViewTextBoxColumn
        '
        BaseFaultDataGridViewTextBoxColumn.DataPropertyName = "Base_Fault"
        BaseFaultDataGridViewTextBoxColumn.HeaderText = "Base_Fault"
        BaseFaultDataGridViewTextBoxColumn.Name = "BaseFaultDataGridViewTextBoxColumn"
        '
        'PartOnOrderDataGridViewTextBoxColumn
        '
        PartOnOrderDataGridViewTextBoxColumn.DataPropertyName = "Part_On_Order"
        PartOnOrderDataGridViewTextBoxColumn.HeaderText = "Part_On_Order"
        PartOnOrderDataGridViewTextBoxColumn.Name = "PartOnOrderDataGridViewTextBoxColumn"
        '
        'RepairTime1DataGridViewTextBoxColumn
        '
        RepairTime1DataGridViewTextBoxColumn.DataPropertyName = "Repair_Time1"
        RepairTime1DataGridViewTextBoxColumn.HeaderText = "Repair_Time1"
        RepairTime1DataGridViewTextBoxColumn.Name = "RepairTime1DataGridViewTextBoxColumn"
        '
        'RepairTime2DataGridViewTextBoxColumn
        '
        RepairTime2DataGridViewTextBoxColumn.DataPropertyName = "Repair_Time2"
        RepairTime2DataGridViewTextBoxColumn.HeaderText = "Repair_Time2"
        RepairTime2DataGridViewTextBoxColumn.Name = "RepairTime2DataGridViewTextBoxColumn"
        '
        'RepairDescriptionDataGridViewTextBoxColumn
        '
        RepairDescriptionDataGridViewTextBoxColumn.DataPropertyName = "Repair_Description"
        RepairDescriptionDataGridViewTextBoxColumn.HeaderText = "Repair_Description"
        RepairDescriptionDataGridViewTextBoxColumn.Name = "RepairDescriptionDataGridViewTextBoxColumn"
        '
        'CapsOKDataGridViewTextBoxColumn
        '
        CapsOKDataGridViewTextBoxColumn.DataPropertyName = "Caps_OK"
        CapsOKDataGridViewTextBoxColumn.HeaderText = "Caps_OK"
        CapsOKDataGridViewTextBoxColumn.Name = "CapsOKDataGridViewTextBoxColumn"
        '
        'RomsSeatedDataGridViewTextBoxColumn
        '
        RomsSeatedDataGridViewTextBoxColumn.DataPropertyName = "Roms_Seated"
        RomsSeatedDataGridViewTextBoxColumn.HeaderText = "Roms_Seated"
        RomsSeatedDataGridViewTextBoxColumn.Name = "RomsSeatedDataGridViewTextBoxColumn"
        '
        'TracksOkDataGridViewTextBoxColumn
        '
        TracksOkDataGridViewTextBoxColumn.DataPropertyName = "Tracks_Ok"
        TracksOkDataGridViewTextBoxColumn.HeaderText = "Tracks_Ok"
        TracksOkDataGridViewTextBoxColumn.Name = "TracksOkDataGridViewTextBoxColumn"
        '
        'ShortedPinsDataGridViewTextBoxColumn
        '
        ShortedPinsDataGridViewTextBoxColumn.DataPropertyName = "Shorted_Pins"
        ShortedPinsDataGridViewTextBoxColumn.HeaderText = "Shorted_Pins"
        ShortedPinsDataGridViewTextBoxColumn.Name = "ShortedPinsDataGridViewTextBoxColumn"
        '
        'VPSUDataGridViewTextBoxColumn
        '
        VPSUDataGridViewTextBoxColumn.DataPropertyName = "5V_PSU"
        VPSUDataGridViewTextBoxColumn.HeaderText = "5V_PSU"
        VPSUDataGridViewTextBoxColumn.Name = "VPSUDataGridViewTextBoxColumn"
        '
        'VBoardDataGridViewTextBoxColumn
        '
        VBoardDataGridViewTextBoxColumn.DataPropertyName = "5V_Board"
        VBoardDataGridViewTextBoxColumn.HeaderText = "5V_Board"
        VBoardDataGridViewTextBoxColumn.Name = "VBoardDataGridViewTextBoxColumn"
        '
        'Minus5VBoardDataGridViewTextBoxColumn
        '
        Minus5VBoardDataGridViewTextBoxColumn.DataPropertyName = "Minus5V_Board"
        Minus5VBoardDataGridViewTextBoxColumn.HeaderText = "Minus5V_Board"
        Minus5VBoardDataGridViewTextBoxColumn.Name = "Minus5VBoardDataGridViewTextBoxColumn"
        '
        'VBoardDataGridViewTextBoxColumn1
        '
        VBoardDataGridViewTextBoxColumn1.DataPropertyName = "12V_Board"
        VBoardDataGridViewTextBoxColumn1.HeaderText = "12V_Board"
        VBoardDataGridViewTextBoxColumn1.Name = "VBoardDataGridViewTextBoxColumn1"
        '
        'Clock1DataGridViewTextBoxColumn1
        '
        Clock1DataGridViewTextBoxColumn1.DataPropertyName = "Clock1"
        Clock1DataGridViewTextBoxColumn1.HeaderText = "Clock1"
        Clock1DataGridViewTextBoxColumn1.Name = "Clock1DataGridViewTextBoxColumn1"
        '
        'Clock2DataGridViewTextBoxColumn1
        '
        Clock2DataGridViewTextBoxColumn1.DataPropertyName = "Clock2"
        Clock2DataGridViewTextBoxColumn1.HeaderText = "Clock2"
        Clock2DataGridViewTextBoxColumn1.Name = "Clock2DataGridViewTextBoxColumn1"
        '
        'Clock3DataGridViewTextBoxColumn1
        '
        Clock3DataGridViewTextBoxColumn1.DataPropertyName = "Clock3"
        Clock3DataGridViewTextBoxColumn1.HeaderText = "Clock3"
        Clock3DataGridViewTextBoxColumn1.Name = "Clock3DataGridViewTextBoxColumn1"
        '
        'Clock4DataGridViewTextBoxColumn1
        '
        Clock4DataGridViewTextBoxColumn1.DataPropertyName = "Clock4"
        Clock4DataGridViewTextBoxColumn1.HeaderText = "Clock4"
        Clock4DataGridViewTextBoxColumn1.Name = "Clock4DataGridViewTextBoxColumn1"
        '
        'Clock5DataGridViewTextBoxColumn1
        '
        Clock5DataGridViewTextBoxColumn1.DataPropertyName = "Clock5"
        Clock5DataGridViewTextBoxColumn1.HeaderText = "Clock5"
        Clock5DataGridViewTextBoxColumn1.Name = "Clock5DataGridViewTextBoxColumn1"
        '
        'ResetDataGridViewTextBoxColumn
        '
        ResetDataGridViewTextBoxColumn.DataPropertyName = "Reset"
        ResetDataGridViewTextBoxColumn.HeaderText = "Reset"
        ResetDataGridViewTextBoxColumn.Name = "ResetDataGridViewTextBoxColumn"
        '
        'WaitDataGridViewTextBoxColumn
        '
        WaitDataGridViewTextBoxColumn.DataPropertyName = "Wait"
        WaitDataGridViewTextBoxColumn.HeaderText = "Wait"
        WaitDataGridViewTextBoxColumn.Name = "WaitDataGridViewTextBoxColumn"
        '
        'HaltDataGridViewTextBoxColumn
        '
        HaltDataGridViewTextBoxColumn.DataPropertyName = "Halt"
        HaltDataGridViewTextBoxColumn.HeaderText = "Halt"
        HaltDataGridViewTextBoxColumn.Name = "HaltDataGridViewTextBoxColumn"
        '
        'RWDataGridViewTextBoxColumn
        '
        RWDataGridViewTextBoxColumn.DataPropertyName = "RW"
        RWDataGridViewTextBoxColumn.HeaderText = "RW"
        RWDataGridViewTextBoxColumn.Name = "RWDataGridViewTextBoxColumn"
        '
        'RefreshDataGridViewTextBoxColumn
        '
        RefreshDataGridViewTextBoxColumn.DataPropertyName = "Refresh"
        RefreshDataGridViewTextBoxColumn.HeaderText = "Refresh"
        RefreshDataGridViewTextBoxColumn.Name = "RefreshDataGridViewTextBoxColumn"
        '
        'VideoOKDataGridViewTextBoxColumn
        '
        VideoOKDataGridViewTextBoxColumn.DataPropertyName = "Video_OK"
        VideoOKDataGridViewTextBoxColumn.HeaderText = "Video_OK"
        VideoOKDataGridViewTextBoxColumn.Name = "VideoOKDataGridViewTextBoxColumn"
        '
        'VideoMHZDataGridViewTextBoxColumn
        '
        VideoMHZDataGridViewTextBoxColumn.DataPropertyName = "Video_MHZ"
        VideoMHZDataGridViewTextBoxColumn.HeaderText = "Video_MHZ"
        VideoMHZDataGridViewTextBoxColumn.Name = "VideoMHZDataGridViewTextBoxColumn"
        '
        'AudioOkDataGridViewTextBoxColumn
        '
        AudioOkDataGridViewTextBoxColumn.DataPropertyName = "Audio_Ok"
        AudioOkDataGridViewTextBoxColumn.HeaderText = "Audio_Ok"
        AudioOkDataGridViewTextBoxColumn.Name = "AudioOkDataGridViewTextBoxColumn"
        '
        'GFXVerifyDataGridViewTextBoxColumn
        '
        GFXVerifyDataGridViewTextBoxColumn.DataPropertyName = "GFX_Verify"
        GFXVerifyDataGridViewTextBoxColumn.HeaderText = "GFX_Verify"
        GFXVerifyDataGridViewTextBoxColumn.Name = "GFXVerifyDataGridViewTextBoxColumn"
        '
        'GFXVoltageDataGridViewTextBoxColumn
        '
        GFXVoltageDataGridViewTextBoxColumn.DataPropertyName = "GFX_Voltage"
        GFXVoltageDataGridViewTextBoxColumn.HeaderText = "GFX_Voltage"
        GFXVoltageDataGridViewTextBoxColumn.Name = "GFXVoltageDataGridViewTextBoxColumn"
        '
        'GFXAddressDataGridViewTextBoxColumn
        '
        GFXAddressDataGridViewTextBoxColumn.DataPropertyName = "GFX_Address"
        GFXAddressDataGridViewTextBoxColumn.HeaderText = "GFX_Address"
        GFXAddressDataGridViewTextBoxColumn.Name = "GFXAddressDataGridViewTextBoxColumn"
        '
        'CPUVerifyDataGridViewTextBoxColumn
        '
        CPUVerifyDataGridViewTextBoxColumn.DataPropertyName = "CPU_Verify"
        CPUVerifyDataGridViewTextBoxColumn.HeaderText = "CPU_Verify"
        CPUVerifyDataGridViewTextBoxColumn.Name = "CPUVerifyDataGridViewTextBoxColumn"
        '
        'CPUVoltageDataGridViewTextBoxColumn
        '
        CPUVoltageDataGridViewTextBoxColumn.DataPropertyName = "CPU_Voltage"
        CPUVoltageDataGridViewTextBoxColumn.HeaderText = "CPU_Voltage"
        CPUVoltageDataGridViewTextBoxColumn.Name = "CPUVoltageDataGridViewTextBoxColumn"
        '
        'CPUAddressDataGridViewTextBoxColumn
        '
        CPUAddressDataGridViewTextBoxColumn.DataPropertyName = "CPU_Address"
        CPUAddressDataGridViewTextBoxColumn.HeaderText = "CPU_Address"
        CPUAddressDataGridViewTextBoxColumn.Name = "CPUAddressDataGridViewTextBoxColumn"
        '
        'AUDIOVerifyDataGridViewTextBoxColumn
        '
        AUDIOVerifyDataGridViewTextBoxColumn.DataPropertyName = "AUDIO_Verify"
        AUDIOVerifyDataGridViewTextBoxColumn.HeaderText = "AUDIO_Verify"
        AUDIOVerifyDataGridViewTextBoxColumn.Name = "AUDIOVerifyDataGridViewTextBoxColumn"
        '
        'AUDIOVoltageDataGridViewTextBoxColumn
        '
        AUDIOVoltageDataGridViewTextBoxColumn.DataPropertyName = "AUDIO_Voltage"
        AUDIOVoltageDataGridViewTextBoxColumn.HeaderText = "AUDIO_Voltage"
        AUDIOVoltageDataGridViewTextBoxColumn.Name = "AUDIOVoltageDataGridViewTextBoxColumn"
        '
        'AUDIOAddressDataGridViewTextBoxColumn
        '
        AUDIOAddressDataGridViewTextBoxColumn.DataPropertyName = "AUDIO_Address"
        AUDIOAddressDataGridViewTextBoxColumn.HeaderText = "AUDIO_Address"
        AUDIOAddressDataGridViewTextBoxColumn.Name = "AUDIOAddressDataGridViewTextBoxColumn"
        '
        'CPUROMSAddressDataGridViewTextBoxColumn
        '
        CPUROMSAddressDataGridViewTextBoxColumn.DataPropertyName = "CPU_ROMS_Address"
        CPUROMSAddressDataGridViewTextBoxColumn.HeaderText = "CPU_ROMS_Address"
        CPUROMSAddressDataGridViewTextBoxColumn.Name = "CPUROMSAddressDataGridViewTextBoxColumn"
        '
        'Spare1DataGridViewTextBoxColumn3
        '
        Spare1DataGridViewTextBoxColumn3.DataPropertyName = "Spare1"
        Spare1DataGridViewTextBoxColumn3.HeaderText = "Spare1"
        Spare1DataGridViewTextBoxColumn3.Name = "Spare1DataGridViewTextBoxColumn3"
        '
        'Spare2DataGridViewTextBoxColumn3
        '
        Spare2DataGridViewTextBoxColumn3.DataPropertyName = "Spare2"
        Spare2DataGridViewTextBoxColumn3.HeaderText = "Spare2"
    End Sub

End Class
