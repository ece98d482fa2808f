Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim WindForceLabel As System.Windows.Forms.Label
        Dim WindDirectionLabel As System.Windows.Forms.Label
        Dim DistanceLabel As System.Windows.Forms.Label
        Dim FinishTimeLabel As System.Windows.Forms.Label
        Dim StartTimeLabel As System.Windows.Forms.Label
        Dim EquipmentUsedLabel As System.Windows.Forms.Label
        Dim OthersPresentLabel As System.Windows.Forms.Label
        Dim SeaConditionsLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim WeatherLabel As System.Windows.Forms.Label
        Dim UserDefined1Label As System.Windows.Forms.Label
        Dim UserDefined2Label As System.Windows.Forms.Label
        Dim UserDefined3Label As System.Windows.Forms.Label
        Dim EquipmentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Label4 As System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRedo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindAndReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.FontColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItalicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.PageColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParagraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndent0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndent5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndent10 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndent15 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndent20 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAlign = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BulletsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddBulletsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveBulletsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tbrFont = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tbrLeft = New System.Windows.Forms.ToolStripButton
        Me.tbrCenter = New System.Windows.Forms.ToolStripButton
        Me.tbrRight = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tbrBold = New System.Windows.Forms.ToolStripButton
        Me.tbrItalic = New System.Windows.Forms.ToolStripButton
        Me.tbrUnderline = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tbrFind = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Kayak_JournalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.Kayak_JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayak_Journal_DataSet = New Kayak_Journal.Kayak_Journal_DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DrawMapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DuplicateCurrentRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindATripToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShareYourReportsWithAdobeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateABackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReInstallFromBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitWithoutSavingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DayTripReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Kayak_JournalBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.HelpAndSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewsUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessSeaConditionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessingWindSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetWeatherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKayakJournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.RecNumberTextBox = New System.Windows.Forms.TextBox
        Me.MainTextTextBox = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.VideoTextBox = New System.Windows.Forms.TextBox
        Me.Image1TextBox = New System.Windows.Forms.TextBox
        Me.Image2TextBox = New System.Windows.Forms.TextBox
        Me.Image3TextBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Image4TextBox = New System.Windows.Forms.TextBox
        Me.Video2TextBox = New System.Windows.Forms.TextBox
        Me.WindForceComboBox = New System.Windows.Forms.ComboBox
        Me.WindDirectionComboBox = New System.Windows.Forms.ComboBox
        Me.DistanceTextBox = New System.Windows.Forms.TextBox
        Me.FinishTimeTextBox = New System.Windows.Forms.TextBox
        Me.StartTimeTextBox = New System.Windows.Forms.TextBox
        Me.EquipmentUsedTextBox = New System.Windows.Forms.TextBox
        Me.OthersPresentTextBox = New System.Windows.Forms.TextBox
        Me.SeaConditionsTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Image1LabelTextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnlargeImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoveImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SizeModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StretchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBoxVisibilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Image2LabelTextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip4 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Image3LabelTextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Image4LabelTextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip5 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Spare1TextBox = New System.Windows.Forms.TextBox
        Me.MenuStrip8 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem
        Me.MapClippingPictureBox = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.MenuStrip6 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowFullscreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem
        Me.VideoLabel1TextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.MenuStrip7 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowFullscreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem
        Me.VideoLabel2TextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.DateTextBox = New System.Windows.Forms.TextBox
        Me.WeatherTextBox = New System.Windows.Forms.TextBox
        Me.UserDefined1TextBox = New System.Windows.Forms.TextBox
        Me.UserDefined2TextBox = New System.Windows.Forms.TextBox
        Me.UserDefined3TextBox = New System.Windows.Forms.TextBox
        Me.EquipmentTextBox = New System.Windows.Forms.TextBox
        Me.EquipmentTextBox1 = New System.Windows.Forms.TextBox
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TextBoxSpare2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Kayak_JournalTableAdapter = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter
        Me.TableAdapterManager = New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.TableAdapterManager
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer
        WindForceLabel = New System.Windows.Forms.Label
        WindDirectionLabel = New System.Windows.Forms.Label
        DistanceLabel = New System.Windows.Forms.Label
        FinishTimeLabel = New System.Windows.Forms.Label
        StartTimeLabel = New System.Windows.Forms.Label
        EquipmentUsedLabel = New System.Windows.Forms.Label
        OthersPresentLabel = New System.Windows.Forms.Label
        SeaConditionsLabel = New System.Windows.Forms.Label
        TitleLabel = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        WeatherLabel = New System.Windows.Forms.Label
        UserDefined1Label = New System.Windows.Forms.Label
        UserDefined2Label = New System.Windows.Forms.Label
        UserDefined3Label = New System.Windows.Forms.Label
        EquipmentLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Kayak_JournalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Kayak_JournalBindingNavigator.SuspendLayout()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.MenuStrip3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.MenuStrip5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.MenuStrip8.SuspendLayout()
        CType(Me.MapClippingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.MenuStrip6.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.MenuStrip7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WindForceLabel
        '
        WindForceLabel.AutoSize = True
        WindForceLabel.Cursor = System.Windows.Forms.Cursors.Hand
        WindForceLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        WindForceLabel.Font = My.MySettings.Default.Label_Font
        WindForceLabel.ForeColor = System.Drawing.Color.Blue
        WindForceLabel.Location = New System.Drawing.Point(829, 132)
        WindForceLabel.Name = "WindForceLabel"
        WindForceLabel.Size = New System.Drawing.Size(65, 13)
        WindForceLabel.TabIndex = 2
        WindForceLabel.Text = "Wind Force:"
        AddHandler WindForceLabel.Click, AddressOf Me.WindForceLabel_Click
        '
        'WindDirectionLabel
        '
        WindDirectionLabel.AutoSize = True
        WindDirectionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        WindDirectionLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        WindDirectionLabel.Font = My.MySettings.Default.Label_Font
        WindDirectionLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        WindDirectionLabel.Location = New System.Drawing.Point(651, 132)
        WindDirectionLabel.Name = "WindDirectionLabel"
        WindDirectionLabel.Size = New System.Drawing.Size(80, 13)
        WindDirectionLabel.TabIndex = 0
        WindDirectionLabel.Text = "Wind Direction:"
        '
        'DistanceLabel
        '
        DistanceLabel.AutoSize = True
        DistanceLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        DistanceLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        DistanceLabel.Font = My.MySettings.Default.Label_Font
        DistanceLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        DistanceLabel.Location = New System.Drawing.Point(462, 132)
        DistanceLabel.Name = "DistanceLabel"
        DistanceLabel.Size = New System.Drawing.Size(52, 13)
        DistanceLabel.TabIndex = 0
        DistanceLabel.Text = "Distance:"
        '
        'FinishTimeLabel
        '
        FinishTimeLabel.AutoSize = True
        FinishTimeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        FinishTimeLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        FinishTimeLabel.Font = My.MySettings.Default.Label_Font
        FinishTimeLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        FinishTimeLabel.Location = New System.Drawing.Point(323, 132)
        FinishTimeLabel.Name = "FinishTimeLabel"
        FinishTimeLabel.Size = New System.Drawing.Size(63, 13)
        FinishTimeLabel.TabIndex = 2
        FinishTimeLabel.Text = "Finish Time:"
        '
        'StartTimeLabel
        '
        StartTimeLabel.AutoSize = True
        StartTimeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        StartTimeLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        StartTimeLabel.Font = My.MySettings.Default.Label_Font
        StartTimeLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        StartTimeLabel.Location = New System.Drawing.Point(180, 132)
        StartTimeLabel.Name = "StartTimeLabel"
        StartTimeLabel.Size = New System.Drawing.Size(58, 13)
        StartTimeLabel.TabIndex = 0
        StartTimeLabel.Text = "Start Time:"
        '
        'EquipmentUsedLabel
        '
        EquipmentUsedLabel.AutoSize = True
        EquipmentUsedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        EquipmentUsedLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        EquipmentUsedLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        EquipmentUsedLabel.Font = My.MySettings.Default.Label_Font
        EquipmentUsedLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        EquipmentUsedLabel.Location = New System.Drawing.Point(759, 383)
        EquipmentUsedLabel.Name = "EquipmentUsedLabel"
        EquipmentUsedLabel.Size = New System.Drawing.Size(60, 13)
        EquipmentUsedLabel.TabIndex = 0
        EquipmentUsedLabel.Text = "Equipment:"
        EquipmentUsedLabel.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'OthersPresentLabel
        '
        OthersPresentLabel.AutoSize = True
        OthersPresentLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        OthersPresentLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        OthersPresentLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        OthersPresentLabel.Font = My.MySettings.Default.Label_Font
        OthersPresentLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        OthersPresentLabel.Location = New System.Drawing.Point(739, 321)
        OthersPresentLabel.Name = "OthersPresentLabel"
        OthersPresentLabel.Size = New System.Drawing.Size(80, 13)
        OthersPresentLabel.TabIndex = 0
        OthersPresentLabel.Text = "Others Present:"
        OthersPresentLabel.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'SeaConditionsLabel
        '
        SeaConditionsLabel.AutoSize = True
        SeaConditionsLabel.Cursor = System.Windows.Forms.Cursors.Hand
        SeaConditionsLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        SeaConditionsLabel.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LayoutSeaConLabelLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        SeaConditionsLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        SeaConditionsLabel.Font = My.MySettings.Default.Label_Font
        SeaConditionsLabel.ForeColor = System.Drawing.Color.Blue
        SeaConditionsLabel.Location = My.MySettings.Default.LayoutSeaConLabelLocation
        SeaConditionsLabel.Name = "SeaConditionsLabel"
        SeaConditionsLabel.Size = New System.Drawing.Size(81, 13)
        SeaConditionsLabel.TabIndex = 0
        SeaConditionsLabel.Text = "Sea Conditions:"
        AddHandler SeaConditionsLabel.Click, AddressOf Me.SeaConditionsLabel_Click
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TitleLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TitleLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Title_Text_Box_Label_Visible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        TitleLabel.Font = My.MySettings.Default.Label_Font
        TitleLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        TitleLabel.Location = New System.Drawing.Point(170, 56)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.Size = New System.Drawing.Size(30, 13)
        TitleLabel.TabIndex = 0
        TitleLabel.Text = "Title:"
        TitleLabel.Visible = My.MySettings.Default.Title_Text_Box_Label_Visible
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        DateLabel.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        DateLabel.Font = My.MySettings.Default.Label_Font
        DateLabel.ForeColor = My.MySettings.Default.Label_Text_Colour
        DateLabel.Location = New System.Drawing.Point(3, 132)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(33, 13)
        DateLabel.TabIndex = 20
        DateLabel.Text = "Date:"
        DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WeatherLabel
        '
        WeatherLabel.AutoSize = True
        WeatherLabel.Cursor = System.Windows.Forms.Cursors.Hand
        WeatherLabel.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        WeatherLabel.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LayoutWeatherLabelLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        WeatherLabel.Font = My.MySettings.Default.Label_Font
        WeatherLabel.ForeColor = System.Drawing.Color.Blue
        WeatherLabel.Location = My.MySettings.Default.LayoutWeatherLabelLocation
        WeatherLabel.Name = "WeatherLabel"
        WeatherLabel.Size = New System.Drawing.Size(51, 13)
        WeatherLabel.TabIndex = 13
        WeatherLabel.Text = "Weather:"
        WeatherLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        AddHandler WeatherLabel.Click, AddressOf Me.WeatherLabel_Click
        '
        'UserDefined1Label
        '
        UserDefined1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Define_Label_1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined1Label.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined1Label.Location = New System.Drawing.Point(741, 433)
        UserDefined1Label.Name = "UserDefined1Label"
        UserDefined1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        UserDefined1Label.Size = New System.Drawing.Size(78, 13)
        UserDefined1Label.TabIndex = 0
        UserDefined1Label.Text = My.MySettings.Default.Define_Label_1
        UserDefined1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        UserDefined1Label.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'UserDefined2Label
        '
        UserDefined2Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Define_Label_2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined2Label.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined2Label.Location = New System.Drawing.Point(741, 483)
        UserDefined2Label.Name = "UserDefined2Label"
        UserDefined2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        UserDefined2Label.Size = New System.Drawing.Size(78, 13)
        UserDefined2Label.TabIndex = 2
        UserDefined2Label.Text = My.MySettings.Default.Define_Label_2
        UserDefined2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        UserDefined2Label.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'UserDefined3Label
        '
        UserDefined3Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Define_Label_3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined3Label.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        UserDefined3Label.Location = New System.Drawing.Point(741, 533)
        UserDefined3Label.Name = "UserDefined3Label"
        UserDefined3Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        UserDefined3Label.Size = New System.Drawing.Size(78, 13)
        UserDefined3Label.TabIndex = 4
        UserDefined3Label.Text = My.MySettings.Default.Define_Label_3
        UserDefined3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        UserDefined3Label.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'EquipmentLabel
        '
        EquipmentLabel.AutoSize = True
        EquipmentLabel.Location = New System.Drawing.Point(395, 106)
        EquipmentLabel.Name = "EquipmentLabel"
        EquipmentLabel.Size = New System.Drawing.Size(60, 13)
        EquipmentLabel.TabIndex = 0
        EquipmentLabel.Text = "Equipment:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Label4.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Label4.Font = My.MySettings.Default.Label_Font
        Label4.ForeColor = My.MySettings.Default.Label_Text_Colour
        Label4.Location = New System.Drawing.Point(14, 624)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(81, 13)
        Label4.TabIndex = 133
        Label4.Text = "PDF/URL Link:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = My.MySettings.Default.Window_Back_Colour
        Me.MenuStrip1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Window_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenuStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "LayoutTextEditorVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.FontToolStripMenuItem, Me.ParagraphToolStripMenuItem, Me.BulletsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(26, 196)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(217, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = My.MySettings.Default.LayoutTextEditorVisible
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.mnuRedo, Me.ToolStripSeparator6, Me.FindToolStripMenuItem, Me.FindAndReplaceToolStripMenuItem, Me.ToolStripMenuItem4, Me.SelectAllToolStripMenuItem, Me.ToolStripMenuItem5, Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Image = CType(resources.GetObject("mnuUndo.Image"), System.Drawing.Image)
        Me.mnuUndo.Name = "mnuUndo"
        Me.mnuUndo.Size = New System.Drawing.Size(173, 22)
        Me.mnuUndo.Text = "&Undo"
        '
        'mnuRedo
        '
        Me.mnuRedo.Image = CType(resources.GetObject("mnuRedo.Image"), System.Drawing.Image)
        Me.mnuRedo.Name = "mnuRedo"
        Me.mnuRedo.Size = New System.Drawing.Size(173, 22)
        Me.mnuRedo.Text = "&Redo"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(170, 6)
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Image = CType(resources.GetObject("FindToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FindToolStripMenuItem.Text = "Fi&nd..."
        '
        'FindAndReplaceToolStripMenuItem
        '
        Me.FindAndReplaceToolStripMenuItem.Image = CType(resources.GetObject("FindAndReplaceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindAndReplaceToolStripMenuItem.Name = "FindAndReplaceToolStripMenuItem"
        Me.FindAndReplaceToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FindAndReplaceToolStripMenuItem.Text = "Find and &Replace..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(170, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(170, 6)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CutToolStripMenuItem.Text = "C&ut"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PasteToolStripMenuItem.Text = "Pas&te"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFontToolStripMenuItem, Me.ToolStripMenuItem6, Me.FontColorToolStripMenuItem, Me.ToolStripSeparator5, Me.BoldToolStripMenuItem, Me.ItalicToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.NormalToolStripMenuItem, Me.ToolStripMenuItem7, Me.PageColorToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.FontToolStripMenuItem.Text = "F&ont"
        '
        'SelectFontToolStripMenuItem
        '
        Me.SelectFontToolStripMenuItem.Image = CType(resources.GetObject("SelectFontToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectFontToolStripMenuItem.Name = "SelectFontToolStripMenuItem"
        Me.SelectFontToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.SelectFontToolStripMenuItem.Text = "Se&lect Font..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(138, 6)
        '
        'FontColorToolStripMenuItem
        '
        Me.FontColorToolStripMenuItem.Name = "FontColorToolStripMenuItem"
        Me.FontColorToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.FontColorToolStripMenuItem.Text = "Font &Color..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(138, 6)
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.Image = CType(resources.GetObject("BoldToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.BoldToolStripMenuItem.Text = "&Bold"
        '
        'ItalicToolStripMenuItem
        '
        Me.ItalicToolStripMenuItem.Image = CType(resources.GetObject("ItalicToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItalicToolStripMenuItem.Name = "ItalicToolStripMenuItem"
        Me.ItalicToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ItalicToolStripMenuItem.Text = "&Italic"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = CType(resources.GetObject("UnderlineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.UnderlineToolStripMenuItem.Text = "&Underline"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.NormalToolStripMenuItem.Text = "&Normal"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(138, 6)
        '
        'PageColorToolStripMenuItem
        '
        Me.PageColorToolStripMenuItem.Name = "PageColorToolStripMenuItem"
        Me.PageColorToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PageColorToolStripMenuItem.Text = "&Page Color..."
        '
        'ParagraphToolStripMenuItem
        '
        Me.ParagraphToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndentToolStripMenuItem, Me.mnuAlign})
        Me.ParagraphToolStripMenuItem.Name = "ParagraphToolStripMenuItem"
        Me.ParagraphToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.ParagraphToolStripMenuItem.Text = "P&aragraph"
        '
        'IndentToolStripMenuItem
        '
        Me.IndentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIndent0, Me.mnuIndent5, Me.mnuIndent10, Me.mnuIndent15, Me.mnuIndent20})
        Me.IndentToolStripMenuItem.Name = "IndentToolStripMenuItem"
        Me.IndentToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.IndentToolStripMenuItem.Text = "&Indent"
        '
        'mnuIndent0
        '
        Me.mnuIndent0.Name = "mnuIndent0"
        Me.mnuIndent0.Size = New System.Drawing.Size(105, 22)
        Me.mnuIndent0.Text = "None"
        '
        'mnuIndent5
        '
        Me.mnuIndent5.Name = "mnuIndent5"
        Me.mnuIndent5.Size = New System.Drawing.Size(105, 22)
        Me.mnuIndent5.Text = "5 pts"
        '
        'mnuIndent10
        '
        Me.mnuIndent10.Name = "mnuIndent10"
        Me.mnuIndent10.Size = New System.Drawing.Size(105, 22)
        Me.mnuIndent10.Text = "10 pts"
        '
        'mnuIndent15
        '
        Me.mnuIndent15.Name = "mnuIndent15"
        Me.mnuIndent15.Size = New System.Drawing.Size(105, 22)
        Me.mnuIndent15.Text = "15 pts"
        '
        'mnuIndent20
        '
        Me.mnuIndent20.Name = "mnuIndent20"
        Me.mnuIndent20.Size = New System.Drawing.Size(105, 22)
        Me.mnuIndent20.Text = "20 pts"
        '
        'mnuAlign
        '
        Me.mnuAlign.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem, Me.CenterToolStripMenuItem, Me.RightToolStripMenuItem})
        Me.mnuAlign.Name = "mnuAlign"
        Me.mnuAlign.Size = New System.Drawing.Size(108, 22)
        Me.mnuAlign.Text = "&Align"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Image = CType(resources.GetObject("LeftToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.LeftToolStripMenuItem.Text = "Left"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Image = CType(resources.GetObject("CenterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.CenterToolStripMenuItem.Text = "Center"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.Image = CType(resources.GetObject("RightToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.RightToolStripMenuItem.Text = "Right"
        '
        'BulletsToolStripMenuItem
        '
        Me.BulletsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddBulletsToolStripMenuItem, Me.RemoveBulletsToolStripMenuItem})
        Me.BulletsToolStripMenuItem.Name = "BulletsToolStripMenuItem"
        Me.BulletsToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.BulletsToolStripMenuItem.Text = "&Bullets"
        '
        'AddBulletsToolStripMenuItem
        '
        Me.AddBulletsToolStripMenuItem.Name = "AddBulletsToolStripMenuItem"
        Me.AddBulletsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddBulletsToolStripMenuItem.Text = "A&dd Bullets"
        '
        'RemoveBulletsToolStripMenuItem
        '
        Me.RemoveBulletsToolStripMenuItem.Name = "RemoveBulletsToolStripMenuItem"
        Me.RemoveBulletsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.RemoveBulletsToolStripMenuItem.Text = "&Remove Bullets"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = My.MySettings.Default.Window_Back_Colour
        Me.ToolStrip1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Window_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStrip1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "LayoutTextEditorVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.tbrFont, Me.ToolStripSeparator4, Me.tbrLeft, Me.tbrCenter, Me.tbrRight, Me.ToolStripSeparator2, Me.tbrBold, Me.tbrItalic, Me.tbrUnderline, Me.ToolStripSeparator3, Me.tbrFind, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(38, 220)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(234, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = My.MySettings.Default.LayoutTextEditorVisible
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tbrFont
        '
        Me.tbrFont.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrFont.Image = CType(resources.GetObject("tbrFont.Image"), System.Drawing.Image)
        Me.tbrFont.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrFont.Name = "tbrFont"
        Me.tbrFont.Size = New System.Drawing.Size(23, 22)
        Me.tbrFont.Text = "Font"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tbrLeft
        '
        Me.tbrLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrLeft.Image = CType(resources.GetObject("tbrLeft.Image"), System.Drawing.Image)
        Me.tbrLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrLeft.Name = "tbrLeft"
        Me.tbrLeft.Size = New System.Drawing.Size(23, 22)
        Me.tbrLeft.Text = "Left"
        '
        'tbrCenter
        '
        Me.tbrCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrCenter.Image = CType(resources.GetObject("tbrCenter.Image"), System.Drawing.Image)
        Me.tbrCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrCenter.Name = "tbrCenter"
        Me.tbrCenter.Size = New System.Drawing.Size(23, 22)
        Me.tbrCenter.Text = "Center"
        '
        'tbrRight
        '
        Me.tbrRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrRight.Image = CType(resources.GetObject("tbrRight.Image"), System.Drawing.Image)
        Me.tbrRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrRight.Name = "tbrRight"
        Me.tbrRight.Size = New System.Drawing.Size(23, 22)
        Me.tbrRight.Text = "Right"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tbrBold
        '
        Me.tbrBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrBold.Image = CType(resources.GetObject("tbrBold.Image"), System.Drawing.Image)
        Me.tbrBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrBold.Name = "tbrBold"
        Me.tbrBold.Size = New System.Drawing.Size(23, 22)
        Me.tbrBold.Text = "Bold"
        '
        'tbrItalic
        '
        Me.tbrItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrItalic.Image = CType(resources.GetObject("tbrItalic.Image"), System.Drawing.Image)
        Me.tbrItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrItalic.Name = "tbrItalic"
        Me.tbrItalic.Size = New System.Drawing.Size(23, 22)
        Me.tbrItalic.Text = "Italic"
        '
        'tbrUnderline
        '
        Me.tbrUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrUnderline.Image = CType(resources.GetObject("tbrUnderline.Image"), System.Drawing.Image)
        Me.tbrUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrUnderline.Name = "tbrUnderline"
        Me.tbrUnderline.Size = New System.Drawing.Size(23, 22)
        Me.tbrUnderline.Text = "Underline"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tbrFind
        '
        Me.tbrFind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrFind.Image = CType(resources.GetObject("tbrFind.Image"), System.Drawing.Image)
        Me.tbrFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrFind.Name = "tbrFind"
        Me.tbrFind.Size = New System.Drawing.Size(23, 22)
        Me.tbrFind.Text = "Find"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "T"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(103, 70)
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem32.Text = "Cut"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem30.Text = "Copy"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripMenuItem31.Text = "Paste"
        '
        'Kayak_JournalBindingNavigator
        '
        Me.Kayak_JournalBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Kayak_JournalBindingNavigator.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Kayak_JournalBindingNavigator.BindingSource = Me.Kayak_JournalBindingSource
        Me.Kayak_JournalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Kayak_JournalBindingNavigator.DeleteItem = Nothing
        Me.Kayak_JournalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripSeparator9, Me.ToolStripDropDownButton2, Me.ToolStripSeparator8, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripButton2, Me.Kayak_JournalBindingNavigatorSaveItem, Me.ToolStripSeparator7, Me.ToolStripDropDownButton3, Me.ToolStripSeparator10})
        Me.Kayak_JournalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Kayak_JournalBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Kayak_JournalBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Kayak_JournalBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Kayak_JournalBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Kayak_JournalBindingNavigator.Name = "Kayak_JournalBindingNavigator"
        Me.Kayak_JournalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Kayak_JournalBindingNavigator.Size = New System.Drawing.Size(1084, 25)
        Me.Kayak_JournalBindingNavigator.TabIndex = 9
        Me.Kayak_JournalBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'Kayak_JournalBindingSource
        '
        Me.Kayak_JournalBindingSource.DataMember = "Kayak Journal"
        Me.Kayak_JournalBindingSource.DataSource = Me.Kayak_Journal_DataSet
        '
        'Kayak_Journal_DataSet
        '
        Me.Kayak_Journal_DataSet.DataSetName = "Kayak_Journal_DataSet"
        Me.Kayak_Journal_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrawMapToolStripMenuItem, Me.DuplicateCurrentRecordToolStripMenuItem, Me.FindATripToolStripMenuItem, Me.ShareYourReportsWithAdobeToolStripMenuItem, Me.PropertiesToolStripMenuItem, Me.DatabaseToolStripMenuItem, Me.ExitWithoutSavingToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripDropDownButton1.Text = "File"
        '
        'DrawMapToolStripMenuItem
        '
        Me.DrawMapToolStripMenuItem.Image = My.Resources.Resources.logoSmall
        Me.DrawMapToolStripMenuItem.Name = "DrawMapToolStripMenuItem"
        Me.DrawMapToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DrawMapToolStripMenuItem.Text = "Draw map with Scribble Maps"
        '
        'DuplicateCurrentRecordToolStripMenuItem
        '
        Me.DuplicateCurrentRecordToolStripMenuItem.Image = CType(resources.GetObject("DuplicateCurrentRecordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DuplicateCurrentRecordToolStripMenuItem.Name = "DuplicateCurrentRecordToolStripMenuItem"
        Me.DuplicateCurrentRecordToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DuplicateCurrentRecordToolStripMenuItem.Text = "Duplicate Current Record"
        '
        'FindATripToolStripMenuItem
        '
        Me.FindATripToolStripMenuItem.Image = CType(resources.GetObject("FindATripToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindATripToolStripMenuItem.Name = "FindATripToolStripMenuItem"
        Me.FindATripToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.FindATripToolStripMenuItem.Text = "Find a Trip"
        '
        'ShareYourReportsWithAdobeToolStripMenuItem
        '
        Me.ShareYourReportsWithAdobeToolStripMenuItem.Image = CType(resources.GetObject("ShareYourReportsWithAdobeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShareYourReportsWithAdobeToolStripMenuItem.Name = "ShareYourReportsWithAdobeToolStripMenuItem"
        Me.ShareYourReportsWithAdobeToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ShareYourReportsWithAdobeToolStripMenuItem.Text = "Share Your Reports with Adobe"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Image = CType(resources.GetObject("PropertiesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PropertiesToolStripMenuItem.Text = "Customise"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateABackupToolStripMenuItem, Me.ReInstallFromBackupToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Image = CType(resources.GetObject("DatabaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DatabaseToolStripMenuItem.Text = "Database"
        '
        'CreateABackupToolStripMenuItem
        '
        Me.CreateABackupToolStripMenuItem.Image = CType(resources.GetObject("CreateABackupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CreateABackupToolStripMenuItem.Name = "CreateABackupToolStripMenuItem"
        Me.CreateABackupToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.CreateABackupToolStripMenuItem.Text = "Create a backup"
        '
        'ReInstallFromBackupToolStripMenuItem
        '
        Me.ReInstallFromBackupToolStripMenuItem.Image = CType(resources.GetObject("ReInstallFromBackupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReInstallFromBackupToolStripMenuItem.Name = "ReInstallFromBackupToolStripMenuItem"
        Me.ReInstallFromBackupToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ReInstallFromBackupToolStripMenuItem.Text = "Re-Install from a backup"
        '
        'ExitWithoutSavingToolStripMenuItem
        '
        Me.ExitWithoutSavingToolStripMenuItem.Image = CType(resources.GetObject("ExitWithoutSavingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitWithoutSavingToolStripMenuItem.Name = "ExitWithoutSavingToolStripMenuItem"
        Me.ExitWithoutSavingToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ExitWithoutSavingToolStripMenuItem.Text = "Exit Without Saving"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DayTripReportToolStripMenuItem, Me.PrintRecordToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(76, 22)
        Me.ToolStripDropDownButton2.Text = "Reports"
        '
        'DayTripReportToolStripMenuItem
        '
        Me.DayTripReportToolStripMenuItem.Image = CType(resources.GetObject("DayTripReportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DayTripReportToolStripMenuItem.Name = "DayTripReportToolStripMenuItem"
        Me.DayTripReportToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DayTripReportToolStripMenuItem.Text = "Day trip report"
        '
        'PrintRecordToolStripMenuItem
        '
        Me.PrintRecordToolStripMenuItem.Image = CType(resources.GetObject("PrintRecordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintRecordToolStripMenuItem.Name = "PrintRecordToolStripMenuItem"
        Me.PrintRecordToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PrintRecordToolStripMenuItem.Text = "Print record"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        '
        'Kayak_JournalBindingNavigatorSaveItem
        '
        Me.Kayak_JournalBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Kayak_JournalBindingNavigatorSaveItem.Image = CType(resources.GetObject("Kayak_JournalBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Kayak_JournalBindingNavigatorSaveItem.Name = "Kayak_JournalBindingNavigatorSaveItem"
        Me.Kayak_JournalBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Kayak_JournalBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpAndSupportToolStripMenuItem, Me.NewsUpToolStripMenuItem, Me.AssessSeaConditionsToolStripMenuItem, Me.AssessingWindSpeedToolStripMenuItem, Me.GetWeatherToolStripMenuItem, Me.AboutKayakJournalToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripDropDownButton3.Text = "Help"
        '
        'HelpAndSupportToolStripMenuItem
        '
        Me.HelpAndSupportToolStripMenuItem.Name = "HelpAndSupportToolStripMenuItem"
        Me.HelpAndSupportToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.HelpAndSupportToolStripMenuItem.Text = "Help and Support"
        '
        'NewsUpToolStripMenuItem
        '
        Me.NewsUpToolStripMenuItem.Name = "NewsUpToolStripMenuItem"
        Me.NewsUpToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.NewsUpToolStripMenuItem.Text = "News/Updates"
        '
        'AssessSeaConditionsToolStripMenuItem
        '
        Me.AssessSeaConditionsToolStripMenuItem.Name = "AssessSeaConditionsToolStripMenuItem"
        Me.AssessSeaConditionsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AssessSeaConditionsToolStripMenuItem.Text = "Assessing Sea Conditions"
        '
        'AssessingWindSpeedToolStripMenuItem
        '
        Me.AssessingWindSpeedToolStripMenuItem.Name = "AssessingWindSpeedToolStripMenuItem"
        Me.AssessingWindSpeedToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AssessingWindSpeedToolStripMenuItem.Text = "Assessing wind speed"
        '
        'GetWeatherToolStripMenuItem
        '
        Me.GetWeatherToolStripMenuItem.Name = "GetWeatherToolStripMenuItem"
        Me.GetWeatherToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GetWeatherToolStripMenuItem.Text = "Get Weather"
        '
        'AboutKayakJournalToolStripMenuItem
        '
        Me.AboutKayakJournalToolStripMenuItem.Name = "AboutKayakJournalToolStripMenuItem"
        Me.AboutKayakJournalToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AboutKayakJournalToolStripMenuItem.Text = "About Kayak Journal"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'RecNumberTextBox
        '
        Me.RecNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "RecNumber", True))
        Me.RecNumberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RecNumberTextBox.Location = New System.Drawing.Point(1014, 0)
        Me.RecNumberTextBox.Name = "RecNumberTextBox"
        Me.RecNumberTextBox.ReadOnly = True
        Me.RecNumberTextBox.Size = New System.Drawing.Size(70, 20)
        Me.RecNumberTextBox.TabIndex = 10
        Me.RecNumberTextBox.TabStop = False
        Me.RecNumberTextBox.Visible = False
        '
        'MainTextTextBox
        '
        Me.MainTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "MainText", True))
        Me.MainTextTextBox.Location = New System.Drawing.Point(230, 547)
        Me.MainTextTextBox.Name = "MainTextTextBox"
        Me.MainTextTextBox.Size = New System.Drawing.Size(79, 20)
        Me.MainTextTextBox.TabIndex = 12
        Me.MainTextTextBox.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DateTimePicker1.Font = My.MySettings.Default.Text_Box_Font
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(38, 132)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(14, 27)
        Me.DateTimePicker1.TabIndex = 16
        Me.DateTimePicker1.TabStop = False
        '
        'VideoTextBox
        '
        Me.VideoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Video", True))
        Me.VideoTextBox.Location = New System.Drawing.Point(21, 159)
        Me.VideoTextBox.Name = "VideoTextBox"
        Me.VideoTextBox.Size = New System.Drawing.Size(302, 20)
        Me.VideoTextBox.TabIndex = 1
        Me.VideoTextBox.TabStop = False
        '
        'Image1TextBox
        '
        Me.Image1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image1", True))
        Me.Image1TextBox.Location = New System.Drawing.Point(218, 476)
        Me.Image1TextBox.Name = "Image1TextBox"
        Me.Image1TextBox.Size = New System.Drawing.Size(28, 20)
        Me.Image1TextBox.TabIndex = 1
        Me.Image1TextBox.TabStop = False
        '
        'Image2TextBox
        '
        Me.Image2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image2", True))
        Me.Image2TextBox.Location = New System.Drawing.Point(184, 476)
        Me.Image2TextBox.Name = "Image2TextBox"
        Me.Image2TextBox.Size = New System.Drawing.Size(28, 20)
        Me.Image2TextBox.TabIndex = 3
        Me.Image2TextBox.TabStop = False
        '
        'Image3TextBox
        '
        Me.Image3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image3", True))
        Me.Image3TextBox.Location = New System.Drawing.Point(150, 476)
        Me.Image3TextBox.Name = "Image3TextBox"
        Me.Image3TextBox.Size = New System.Drawing.Size(28, 20)
        Me.Image3TextBox.TabIndex = 5
        Me.Image3TextBox.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Image4TextBox
        '
        Me.Image4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image4", True))
        Me.Image4TextBox.Location = New System.Drawing.Point(116, 476)
        Me.Image4TextBox.Name = "Image4TextBox"
        Me.Image4TextBox.Size = New System.Drawing.Size(28, 20)
        Me.Image4TextBox.TabIndex = 1
        Me.Image4TextBox.TabStop = False
        '
        'Video2TextBox
        '
        Me.Video2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Video2", True))
        Me.Video2TextBox.Location = New System.Drawing.Point(21, 141)
        Me.Video2TextBox.Name = "Video2TextBox"
        Me.Video2TextBox.Size = New System.Drawing.Size(302, 20)
        Me.Video2TextBox.TabIndex = 1
        Me.Video2TextBox.TabStop = False
        '
        'WindForceComboBox
        '
        Me.WindForceComboBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.WindForceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "WindForce", True))
        Me.WindForceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindForceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindForceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindForceComboBox.Font = My.MySettings.Default.Text_Box_Font
        Me.WindForceComboBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.WindForceComboBox.FormattingEnabled = True
        Me.WindForceComboBox.Items.AddRange(New Object() {"F0 (less than 1mph)", "F1 (1-3 mph)", "F2 (4-7 mph)", "F3 (8-12 mph)", "F4 (13-18 mph)", "F5 (19-24 mph)", "F6 (25-31 mph)", "F7 (32-38 mph)", "F8 (39-46 mph)", "F9 (47-54 mph)", "F10 (55-63 mph)", "F11 (64-73 mph)", "F12 (74-82 mph)"})
        Me.WindForceComboBox.Location = New System.Drawing.Point(900, 135)
        Me.WindForceComboBox.Name = "WindForceComboBox"
        Me.WindForceComboBox.Size = New System.Drawing.Size(121, 27)
        Me.WindForceComboBox.TabIndex = 6
        '
        'WindDirectionComboBox
        '
        Me.WindDirectionComboBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.WindDirectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "WindDirection", True))
        Me.WindDirectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindDirectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindDirectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WindDirectionComboBox.Font = My.MySettings.Default.Text_Box_Font
        Me.WindDirectionComboBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.WindDirectionComboBox.FormattingEnabled = True
        Me.WindDirectionComboBox.Items.AddRange(New Object() {"N", "NE", "E", "SE", "S", "SW", "W", "NW"})
        Me.WindDirectionComboBox.Location = New System.Drawing.Point(743, 132)
        Me.WindDirectionComboBox.Name = "WindDirectionComboBox"
        Me.WindDirectionComboBox.Size = New System.Drawing.Size(58, 27)
        Me.WindDirectionComboBox.TabIndex = 5
        '
        'DistanceTextBox
        '
        Me.DistanceTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.DistanceTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Distance", True))
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DistanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DistanceTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.DistanceTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.DistanceTextBox.Location = New System.Drawing.Point(534, 132)
        Me.DistanceTextBox.Name = "DistanceTextBox"
        Me.DistanceTextBox.Size = New System.Drawing.Size(95, 27)
        Me.DistanceTextBox.TabIndex = 4
        '
        'FinishTimeTextBox
        '
        Me.FinishTimeTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.FinishTimeTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.FinishTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "FinishTime", True))
        Me.FinishTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FinishTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FinishTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FinishTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FinishTimeTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.FinishTimeTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.FinishTimeTextBox.Location = New System.Drawing.Point(391, 132)
        Me.FinishTimeTextBox.Name = "FinishTimeTextBox"
        Me.FinishTimeTextBox.Size = New System.Drawing.Size(65, 27)
        Me.FinishTimeTextBox.TabIndex = 3
        '
        'StartTimeTextBox
        '
        Me.StartTimeTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.StartTimeTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.StartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "StartTime", True))
        Me.StartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StartTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StartTimeTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.StartTimeTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.StartTimeTextBox.Location = New System.Drawing.Point(244, 132)
        Me.StartTimeTextBox.Name = "StartTimeTextBox"
        Me.StartTimeTextBox.Size = New System.Drawing.Size(65, 27)
        Me.StartTimeTextBox.TabIndex = 2
        '
        'EquipmentUsedTextBox
        '
        Me.EquipmentUsedTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.EquipmentUsedTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "EquipmentUsed", True))
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EquipmentUsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EquipmentUsedTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.EquipmentUsedTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.EquipmentUsedTextBox.Location = New System.Drawing.Point(825, 383)
        Me.EquipmentUsedTextBox.Multiline = True
        Me.EquipmentUsedTextBox.Name = "EquipmentUsedTextBox"
        Me.EquipmentUsedTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EquipmentUsedTextBox.Size = New System.Drawing.Size(239, 44)
        Me.EquipmentUsedTextBox.TabIndex = 10
        Me.EquipmentUsedTextBox.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'OthersPresentTextBox
        '
        Me.OthersPresentTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.OthersPresentTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "OthersPresent", True))
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OthersPresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OthersPresentTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.OthersPresentTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.OthersPresentTextBox.Location = New System.Drawing.Point(825, 315)
        Me.OthersPresentTextBox.Multiline = True
        Me.OthersPresentTextBox.Name = "OthersPresentTextBox"
        Me.OthersPresentTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OthersPresentTextBox.Size = New System.Drawing.Size(239, 62)
        Me.OthersPresentTextBox.TabIndex = 9
        Me.OthersPresentTextBox.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'SeaConditionsTextBox
        '
        Me.SeaConditionsTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.SeaConditionsTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "SeaConditions", True))
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeaConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LayoutSeaConBoxLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SeaConditionsTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.SeaConditionsTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.SeaConditionsTextBox.Location = My.MySettings.Default.LayoutSeaConBoxLocation
        Me.SeaConditionsTextBox.Multiline = True
        Me.SeaConditionsTextBox.Name = "SeaConditionsTextBox"
        Me.SeaConditionsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SeaConditionsTextBox.Size = New System.Drawing.Size(239, 62)
        Me.SeaConditionsTextBox.TabIndex = 8
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "LayoutTabControlVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "LayoutTabControlSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LayoutTabControlLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabControl1.Font = My.MySettings.Default.Label_Font
        Me.TabControl1.ForeColor = My.MySettings.Default.Label_Text_Colour
        Me.TabControl1.Location = My.MySettings.Default.LayoutTabControlLocation
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = My.MySettings.Default.LayoutTabControlSize
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 127
        Me.TabControl1.TabStop = False
        Me.TabControl1.Visible = My.MySettings.Default.LayoutTabControlVisible
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.Image1LabelTextBox)
        Me.TabPage1.Controls.Add(Me.MenuStrip2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Label_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabPage1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Label_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TabPage1.Font = My.MySettings.Default.Label_Font
        Me.TabPage1.ForeColor = My.MySettings.Default.Label_Text_Colour
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(348, 358)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Image 1"
        '
        'Image1LabelTextBox
        '
        Me.Image1LabelTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.Image1LabelTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image1Label", True))
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image1LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "TabConImage1TextVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image1LabelTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Image1LabelTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.Image1LabelTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.Image1LabelTextBox.Location = New System.Drawing.Point(3, 328)
        Me.Image1LabelTextBox.Name = "Image1LabelTextBox"
        Me.Image1LabelTextBox.Size = New System.Drawing.Size(342, 27)
        Me.Image1LabelTextBox.TabIndex = 1
        Me.Image1LabelTextBox.TabStop = False
        Me.Image1LabelTextBox.Visible = My.MySettings.Default.TabConImage1TextVisible
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip2.TabIndex = 124
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddImageToolStripMenuItem, Me.EnlargeImageToolStripMenuItem, Me.RemoveImageToolStripMenuItem, Me.SizeModeToolStripMenuItem, Me.TextBoxVisibilityToolStripMenuItem})
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(28, 20)
        '
        'AddImageToolStripMenuItem
        '
        Me.AddImageToolStripMenuItem.Image = CType(resources.GetObject("AddImageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddImageToolStripMenuItem.Name = "AddImageToolStripMenuItem"
        Me.AddImageToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AddImageToolStripMenuItem.Text = "Add Image"
        '
        'EnlargeImageToolStripMenuItem
        '
        Me.EnlargeImageToolStripMenuItem.Image = CType(resources.GetObject("EnlargeImageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnlargeImageToolStripMenuItem.Name = "EnlargeImageToolStripMenuItem"
        Me.EnlargeImageToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.EnlargeImageToolStripMenuItem.Text = "Enlarge Image"
        '
        'RemoveImageToolStripMenuItem
        '
        Me.RemoveImageToolStripMenuItem.Image = CType(resources.GetObject("RemoveImageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveImageToolStripMenuItem.Name = "RemoveImageToolStripMenuItem"
        Me.RemoveImageToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.RemoveImageToolStripMenuItem.Text = "Remove Image"
        '
        'SizeModeToolStripMenuItem
        '
        Me.SizeModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoomToolStripMenuItem, Me.StretchToolStripMenuItem, Me.CentreToolStripMenuItem})
        Me.SizeModeToolStripMenuItem.Image = CType(resources.GetObject("SizeModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SizeModeToolStripMenuItem.Name = "SizeModeToolStripMenuItem"
        Me.SizeModeToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SizeModeToolStripMenuItem.Text = "Size Mode"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'StretchToolStripMenuItem
        '
        Me.StretchToolStripMenuItem.Name = "StretchToolStripMenuItem"
        Me.StretchToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.StretchToolStripMenuItem.Text = "Stretch"
        '
        'CentreToolStripMenuItem
        '
        Me.CentreToolStripMenuItem.Name = "CentreToolStripMenuItem"
        Me.CentreToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.CentreToolStripMenuItem.Text = "Centre"
        '
        'TextBoxVisibilityToolStripMenuItem
        '
        Me.TextBoxVisibilityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisibleToolStripMenuItem, Me.NotVisibleToolStripMenuItem})
        Me.TextBoxVisibilityToolStripMenuItem.Name = "TextBoxVisibilityToolStripMenuItem"
        Me.TextBoxVisibilityToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.TextBoxVisibilityToolStripMenuItem.Text = "Text Box Visibility"
        '
        'VisibleToolStripMenuItem
        '
        Me.VisibleToolStripMenuItem.Name = "VisibleToolStripMenuItem"
        Me.VisibleToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.VisibleToolStripMenuItem.Text = "Visible"
        '
        'NotVisibleToolStripMenuItem
        '
        Me.NotVisibleToolStripMenuItem.Name = "NotVisibleToolStripMenuItem"
        Me.NotVisibleToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.NotVisibleToolStripMenuItem.Text = "Not Visible"
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("SizeMode", My.MySettings.Default, "Image1SizeMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(342, 352)
        Me.PictureBox1.SizeMode = My.MySettings.Default.Image1SizeMode
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.Image2LabelTextBox)
        Me.TabPage2.Controls.Add(Me.MenuStrip4)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(348, 358)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Image 2"
        '
        'Image2LabelTextBox
        '
        Me.Image2LabelTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.Image2LabelTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.Image2LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image2Label", True))
        Me.Image2LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image2LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image2LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image2LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image2LabelTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Image2LabelTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.Image2LabelTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.Image2LabelTextBox.Location = New System.Drawing.Point(3, 328)
        Me.Image2LabelTextBox.Name = "Image2LabelTextBox"
        Me.Image2LabelTextBox.Size = New System.Drawing.Size(342, 27)
        Me.Image2LabelTextBox.TabIndex = 1
        Me.Image2LabelTextBox.TabStop = False
        '
        'MenuStrip4
        '
        Me.MenuStrip4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14})
        Me.MenuStrip4.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip4.Name = "MenuStrip4"
        Me.MenuStrip4.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip4.TabIndex = 126
        Me.MenuStrip4.Text = "MenuStrip4"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem34, Me.ToolStripMenuItem51})
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem15.Text = "Add Image"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem16.Text = "Enlarge Image"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem17.Text = "Remove Image"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem38})
        Me.ToolStripMenuItem34.Image = CType(resources.GetObject("ToolStripMenuItem34.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem34.Text = "Size Mode"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem35.Text = "Zoom"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem36.Text = "Stretch"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem38.Text = "Centre"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem52, Me.ToolStripMenuItem53})
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem51.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem52.Text = "Visible"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem53.Text = "Not Visible"
        '
        'PictureBox2
        '
        Me.PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("SizeMode", My.MySettings.Default, "Image2SizeMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(342, 352)
        Me.PictureBox2.SizeMode = My.MySettings.Default.Image2SizeMode
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.Controls.Add(Me.Image3LabelTextBox)
        Me.TabPage3.Controls.Add(Me.MenuStrip3)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(348, 358)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Image 3"
        '
        'Image3LabelTextBox
        '
        Me.Image3LabelTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.Image3LabelTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.Image3LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image3Label", True))
        Me.Image3LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image3LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image3LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image3LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image3LabelTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Image3LabelTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.Image3LabelTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.Image3LabelTextBox.Location = New System.Drawing.Point(0, 331)
        Me.Image3LabelTextBox.Name = "Image3LabelTextBox"
        Me.Image3LabelTextBox.Size = New System.Drawing.Size(348, 27)
        Me.Image3LabelTextBox.TabIndex = 3
        Me.Image3LabelTextBox.TabStop = False
        '
        'MenuStrip3
        '
        Me.MenuStrip3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip3.TabIndex = 125
        Me.MenuStrip3.Text = "MenuStrip3"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem39, Me.ToolStripMenuItem54})
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem11.Text = "Add Image"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem12.Text = "Enlarge Image"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem13.Text = "Remove Image"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42})
        Me.ToolStripMenuItem39.Image = CType(resources.GetObject("ToolStripMenuItem39.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem39.Text = "Size Mode"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem40.Text = "Zoom"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem41.Text = "Stretch"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem42.Text = "Centre"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem55, Me.ToolStripMenuItem56})
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem54.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem55.Text = "Visible"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem56.Text = "Not Visible"
        '
        'PictureBox3
        '
        Me.PictureBox3.DataBindings.Add(New System.Windows.Forms.Binding("SizeMode", My.MySettings.Default, "Image3SizeMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(348, 358)
        Me.PictureBox3.SizeMode = My.MySettings.Default.Image3SizeMode
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage4.Controls.Add(Me.Image4LabelTextBox)
        Me.TabPage4.Controls.Add(Me.MenuStrip5)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(348, 358)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Image 4"
        '
        'Image4LabelTextBox
        '
        Me.Image4LabelTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.Image4LabelTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.Image4LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Image4Label", True))
        Me.Image4LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image4LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image4LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image4LabelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Image4LabelTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Image4LabelTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.Image4LabelTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.Image4LabelTextBox.Location = New System.Drawing.Point(0, 331)
        Me.Image4LabelTextBox.Name = "Image4LabelTextBox"
        Me.Image4LabelTextBox.Size = New System.Drawing.Size(348, 27)
        Me.Image4LabelTextBox.TabIndex = 1
        Me.Image4LabelTextBox.TabStop = False
        '
        'MenuStrip5
        '
        Me.MenuStrip5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18})
        Me.MenuStrip5.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip5.Name = "MenuStrip5"
        Me.MenuStrip5.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip5.TabIndex = 125
        Me.MenuStrip5.Text = "MenuStrip5"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem43, Me.ToolStripMenuItem57})
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem19.Text = "Add Image"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem20.Text = "Enlarge Image"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem21.Text = "Remove Image"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46})
        Me.ToolStripMenuItem43.Image = CType(resources.GetObject("ToolStripMenuItem43.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem43.Text = "Size Mode"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem44.Text = "Zoom"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem45.Text = "Stretch"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem46.Text = "Centre"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem58, Me.ToolStripMenuItem59})
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem57.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem58.Text = "Visible"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem59.Text = "Not Visible"
        '
        'PictureBox4
        '
        Me.PictureBox4.DataBindings.Add(New System.Windows.Forms.Binding("SizeMode", My.MySettings.Default, "Image4SizeMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(348, 358)
        Me.PictureBox4.SizeMode = My.MySettings.Default.Image4SizeMode
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.Spare1TextBox)
        Me.TabPage7.Controls.Add(Me.MenuStrip8)
        Me.TabPage7.Controls.Add(Me.MapClippingPictureBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(348, 358)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Map"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Spare1TextBox
        '
        Me.Spare1TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.Spare1TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.Spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Spare1", True))
        Me.Spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Spare1TextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Spare1TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.Spare1TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.Spare1TextBox.Location = New System.Drawing.Point(0, 331)
        Me.Spare1TextBox.Multiline = True
        Me.Spare1TextBox.Name = "Spare1TextBox"
        Me.Spare1TextBox.Size = New System.Drawing.Size(348, 27)
        Me.Spare1TextBox.TabIndex = 1
        Me.Spare1TextBox.TabStop = False
        '
        'MenuStrip8
        '
        Me.MenuStrip8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip8.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip8.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip8.Name = "MenuStrip8"
        Me.MenuStrip8.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip8.TabIndex = 125
        Me.MenuStrip8.Text = "MenuStrip8"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem47, Me.ToolStripMenuItem60})
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Image = My.Resources.Resources.Snipping_Tool_Vista_Icon
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem37.Text = "Create map clipping"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50})
        Me.ToolStripMenuItem47.Image = CType(resources.GetObject("ToolStripMenuItem47.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem47.Text = "Size Mode"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem48.Text = "Zoom"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem49.Text = "Stretch"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(111, 22)
        Me.ToolStripMenuItem50.Text = "Centre"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem61, Me.ToolStripMenuItem62})
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem60.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem61.Text = "Visible"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem62.Text = "Not Visible"
        '
        'MapClippingPictureBox
        '
        Me.MapClippingPictureBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MapClippingPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Kayak_JournalBindingSource, "MapClipping", True))
        Me.MapClippingPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("SizeMode", My.MySettings.Default, "ImageMapSizeMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MapClippingPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapClippingPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.MapClippingPictureBox.Name = "MapClippingPictureBox"
        Me.MapClippingPictureBox.Size = New System.Drawing.Size(348, 358)
        Me.MapClippingPictureBox.SizeMode = My.MySettings.Default.ImageMapSizeMode
        Me.MapClippingPictureBox.TabIndex = 126
        Me.MapClippingPictureBox.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.MenuStrip6)
        Me.TabPage5.Controls.Add(Me.VideoLabel1TextBox)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.VideoTextBox)
        Me.TabPage5.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(348, 358)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Video 1"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'MenuStrip6
        '
        Me.MenuStrip6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22})
        Me.MenuStrip6.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip6.Name = "MenuStrip6"
        Me.MenuStrip6.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip6.TabIndex = 125
        Me.MenuStrip6.Text = "MenuStrip6"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ShowFullscreenToolStripMenuItem, Me.ToolStripMenuItem63})
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem23.Text = "Add Video"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem24.Text = "Play Video"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem25.Text = "Stop"
        '
        'ShowFullscreenToolStripMenuItem
        '
        Me.ShowFullscreenToolStripMenuItem.Image = CType(resources.GetObject("ShowFullscreenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowFullscreenToolStripMenuItem.Name = "ShowFullscreenToolStripMenuItem"
        Me.ShowFullscreenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ShowFullscreenToolStripMenuItem.Text = "Show full-screen"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem64, Me.ToolStripMenuItem65})
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem63.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem64.Text = "Visible"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem65.Text = "Not Visible"
        '
        'VideoLabel1TextBox
        '
        Me.VideoLabel1TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.VideoLabel1TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "VideoLabel1", True))
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "TabConVideo1TextVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel1TextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VideoLabel1TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.VideoLabel1TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.VideoLabel1TextBox.Location = New System.Drawing.Point(0, 331)
        Me.VideoLabel1TextBox.Name = "VideoLabel1TextBox"
        Me.VideoLabel1TextBox.Size = New System.Drawing.Size(348, 27)
        Me.VideoLabel1TextBox.TabIndex = 126
        Me.VideoLabel1TextBox.TabStop = False
        Me.VideoLabel1TextBox.Visible = My.MySettings.Default.TabConVideo1TextVisible
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Video attached:"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.MenuStrip7)
        Me.TabPage6.Controls.Add(Me.VideoLabel2TextBox)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Video2TextBox)
        Me.TabPage6.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(348, 358)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Video 2"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'MenuStrip7
        '
        Me.MenuStrip7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip7.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26})
        Me.MenuStrip7.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip7.Name = "MenuStrip7"
        Me.MenuStrip7.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip7.TabIndex = 126
        Me.MenuStrip7.Text = "MenuStrip7"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ShowFullscreenToolStripMenuItem1, Me.ToolStripMenuItem66})
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(28, 20)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem27.Text = "Add Video"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Image = CType(resources.GetObject("ToolStripMenuItem28.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem28.Text = "Play Video"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = CType(resources.GetObject("ToolStripMenuItem29.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem29.Text = "Stop"
        '
        'ShowFullscreenToolStripMenuItem1
        '
        Me.ShowFullscreenToolStripMenuItem1.Image = CType(resources.GetObject("ShowFullscreenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ShowFullscreenToolStripMenuItem1.Name = "ShowFullscreenToolStripMenuItem1"
        Me.ShowFullscreenToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ShowFullscreenToolStripMenuItem1.Text = "Show full-screen"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem67, Me.ToolStripMenuItem68})
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem66.Text = "Text Box Visibility"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem67.Text = "Visible"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem68.Text = "Not Visible"
        '
        'VideoLabel2TextBox
        '
        Me.VideoLabel2TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.VideoLabel2TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "VideoLabel2", True))
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "TabConVideo2TextVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VideoLabel2TextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.VideoLabel2TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.VideoLabel2TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.VideoLabel2TextBox.Location = New System.Drawing.Point(0, 331)
        Me.VideoLabel2TextBox.Name = "VideoLabel2TextBox"
        Me.VideoLabel2TextBox.Size = New System.Drawing.Size(348, 27)
        Me.VideoLabel2TextBox.TabIndex = 128
        Me.VideoLabel2TextBox.TabStop = False
        Me.VideoLabel2TextBox.Visible = My.MySettings.Default.TabConVideo2TextVisible
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "Video attached:"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.BackColor = My.MySettings.Default.Title_Text_Box_Back_Colour
        Me.TitleTextBox.BorderStyle = My.MySettings.Default.Title_Text_Box_Border_Style
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Title_Text_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Title_Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Title_Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Title_Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Title", True))
        Me.TitleTextBox.Font = My.MySettings.Default.Title_Text_Font
        Me.TitleTextBox.ForeColor = My.MySettings.Default.Title_Text_Box_Text_Colour
        Me.TitleTextBox.Location = New System.Drawing.Point(211, 56)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(647, 36)
        Me.TitleTextBox.TabIndex = 0
        Me.TitleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.RichTextBox1.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "LayoutRTBSIZE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "LayoutTextEditorVisible", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RichTextBox1.Font = New System.Drawing.Font("Segoe Print", 8.25!)
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RichTextBox1.Location = New System.Drawing.Point(26, 259)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = My.MySettings.Default.LayoutRTBSIZE
        Me.RichTextBox1.TabIndex = 14
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = My.MySettings.Default.LayoutTextEditorVisible
        '
        'DateTextBox
        '
        Me.DateTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.DateTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Date", True))
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DateTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.DateTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.DateTextBox.Location = New System.Drawing.Point(52, 132)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(122, 27)
        Me.DateTextBox.TabIndex = 1
        '
        'WeatherTextBox
        '
        Me.WeatherTextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.WeatherTextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Weather", True))
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LayoutWeatherBoxLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WeatherTextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.WeatherTextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.WeatherTextBox.Location = My.MySettings.Default.LayoutWeatherBoxLocation
        Me.WeatherTextBox.Multiline = True
        Me.WeatherTextBox.Name = "WeatherTextBox"
        Me.WeatherTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WeatherTextBox.Size = New System.Drawing.Size(239, 62)
        Me.WeatherTextBox.TabIndex = 7
        '
        'UserDefined1TextBox
        '
        Me.UserDefined1TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.UserDefined1TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "UserDefined1", True))
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined1TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.UserDefined1TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.UserDefined1TextBox.Location = New System.Drawing.Point(825, 433)
        Me.UserDefined1TextBox.Multiline = True
        Me.UserDefined1TextBox.Name = "UserDefined1TextBox"
        Me.UserDefined1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UserDefined1TextBox.Size = New System.Drawing.Size(239, 44)
        Me.UserDefined1TextBox.TabIndex = 11
        Me.UserDefined1TextBox.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'UserDefined2TextBox
        '
        Me.UserDefined2TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.UserDefined2TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "UserDefined2", True))
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined2TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.UserDefined2TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.UserDefined2TextBox.Location = New System.Drawing.Point(825, 483)
        Me.UserDefined2TextBox.Multiline = True
        Me.UserDefined2TextBox.Name = "UserDefined2TextBox"
        Me.UserDefined2TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UserDefined2TextBox.Size = New System.Drawing.Size(239, 44)
        Me.UserDefined2TextBox.TabIndex = 12
        Me.UserDefined2TextBox.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'UserDefined3TextBox
        '
        Me.UserDefined3TextBox.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.UserDefined3TextBox.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "UserDefined3", True))
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Layout3LabelandTextBoxVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserDefined3TextBox.Font = My.MySettings.Default.Text_Box_Font
        Me.UserDefined3TextBox.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.UserDefined3TextBox.Location = New System.Drawing.Point(825, 533)
        Me.UserDefined3TextBox.Multiline = True
        Me.UserDefined3TextBox.Name = "UserDefined3TextBox"
        Me.UserDefined3TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UserDefined3TextBox.Size = New System.Drawing.Size(239, 43)
        Me.UserDefined3TextBox.TabIndex = 13
        Me.UserDefined3TextBox.Visible = My.MySettings.Default.Layout3LabelandTextBoxVisibility
        '
        'EquipmentTextBox
        '
        Me.EquipmentTextBox.BackColor = System.Drawing.SystemColors.MenuText
        Me.EquipmentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Equipment", True))
        Me.EquipmentTextBox.Location = New System.Drawing.Point(461, 103)
        Me.EquipmentTextBox.Multiline = True
        Me.EquipmentTextBox.Name = "EquipmentTextBox"
        Me.EquipmentTextBox.Size = New System.Drawing.Size(500, 500)
        Me.EquipmentTextBox.TabIndex = 1
        '
        'EquipmentTextBox1
        '
        Me.EquipmentTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Equipment", True))
        Me.EquipmentTextBox1.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EquipmentTextBox1.Location = New System.Drawing.Point(124, 527)
        Me.EquipmentTextBox1.Name = "EquipmentTextBox1"
        Me.EquipmentTextBox1.Size = New System.Drawing.Size(100, 27)
        Me.EquipmentTextBox1.TabIndex = 1
        Me.EquipmentTextBox1.TabStop = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem2.Text = "Add Image"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem3.Text = "Enlarge Image"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem8.Text = "Remove Image"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem33.Text = "Create map clipping"
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox6.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "ImageHeaderRightVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox6.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", My.MySettings.Default, "Image_Header2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.ImageLocation = My.MySettings.Default.Image_Header2
        Me.PictureBox6.Location = New System.Drawing.Point(916, 28)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(148, 89)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 129
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = My.MySettings.Default.ImageHeaderRightVisibility
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "ImageHeaderLeftVisibility", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox5.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", My.MySettings.Default, "Image_Header1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.ImageLocation = My.MySettings.Default.Image_Header1
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(6, 28)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(148, 89)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 128
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = My.MySettings.Default.ImageHeaderLeftVisibility
        '
        'TextBoxSpare2
        '
        Me.TextBoxSpare2.BackColor = My.MySettings.Default.Text_Box_Back_Colour
        Me.TextBoxSpare2.BorderStyle = My.MySettings.Default.Text_Box_Border_Style
        Me.TextBoxSpare2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Text_Box_Font", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSpare2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Text_Box_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSpare2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Text_Box_Text_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSpare2.DataBindings.Add(New System.Windows.Forms.Binding("BorderStyle", My.MySettings.Default, "Text_Box_Border_Style", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSpare2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Kayak_JournalBindingSource, "Spare2", True))
        Me.TextBoxSpare2.Font = My.MySettings.Default.Text_Box_Font
        Me.TextBoxSpare2.ForeColor = My.MySettings.Default.Text_Box_Text_Colour
        Me.TextBoxSpare2.Location = New System.Drawing.Point(101, 624)
        Me.TextBoxSpare2.Name = "TextBoxSpare2"
        Me.TextBoxSpare2.Size = New System.Drawing.Size(254, 27)
        Me.TextBoxSpare2.TabIndex = 132
        Me.TextBoxSpare2.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(361, 624)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 27)
        Me.Button2.TabIndex = 134
        Me.Button2.TabStop = False
        Me.Button2.Text = "View"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Kayak_JournalTableAdapter
        '
        Me.Kayak_JournalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Kayak_JournalTableAdapter = Me.Kayak_JournalTableAdapter
        Me.TableAdapterManager.UpdateOrder = Kayak_Journal.Kayak_Journal_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(488, 2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(432, 20)
        Me.WebBrowser1.TabIndex = 135
        Me.WebBrowser1.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(926, 6)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(64, 13)
        Me.LinkLabel1.TabIndex = 136
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here"
        Me.LinkLabel1.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(348, 358)
        Me.AxWindowsMediaPlayer1.TabIndex = 128
        Me.AxWindowsMediaPlayer1.TabStop = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(348, 358)
        Me.AxWindowsMediaPlayer2.TabIndex = 130
        Me.AxWindowsMediaPlayer2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = My.MySettings.Default.Window_Back_Colour
        Me.ClientSize = New System.Drawing.Size(1084, 672)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TextBoxSpare2)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(UserDefined3Label)
        Me.Controls.Add(Me.UserDefined3TextBox)
        Me.Controls.Add(UserDefined2Label)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.UserDefined2TextBox)
        Me.Controls.Add(UserDefined1Label)
        Me.Controls.Add(Me.UserDefined1TextBox)
        Me.Controls.Add(Me.WindForceComboBox)
        Me.Controls.Add(WindForceLabel)
        Me.Controls.Add(WindDirectionLabel)
        Me.Controls.Add(Me.WindDirectionComboBox)
        Me.Controls.Add(DistanceLabel)
        Me.Controls.Add(Me.DistanceTextBox)
        Me.Controls.Add(FinishTimeLabel)
        Me.Controls.Add(Me.FinishTimeTextBox)
        Me.Controls.Add(StartTimeLabel)
        Me.Controls.Add(Me.StartTimeTextBox)
        Me.Controls.Add(EquipmentUsedLabel)
        Me.Controls.Add(Me.EquipmentUsedTextBox)
        Me.Controls.Add(OthersPresentLabel)
        Me.Controls.Add(Me.OthersPresentTextBox)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.SeaConditionsTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(SeaConditionsLabel)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTextBox)
        Me.Controls.Add(Me.RecNumberTextBox)
        Me.Controls.Add(Me.Kayak_JournalBindingNavigator)
        Me.Controls.Add(WeatherLabel)
        Me.Controls.Add(Me.Image4TextBox)
        Me.Controls.Add(Me.WeatherTextBox)
        Me.Controls.Add(Me.Image3TextBox)
        Me.Controls.Add(Me.Image2TextBox)
        Me.Controls.Add(Me.Image1TextBox)
        Me.Controls.Add(Me.MainTextTextBox)
        Me.Controls.Add(Me.EquipmentTextBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Window_Back_Colour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Sea Kayak Journal"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Kayak_JournalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Kayak_JournalBindingNavigator.ResumeLayout(False)
        Me.Kayak_JournalBindingNavigator.PerformLayout()
        CType(Me.Kayak_JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayak_Journal_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip4.ResumeLayout(False)
        Me.MenuStrip4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.MenuStrip5.ResumeLayout(False)
        Me.MenuStrip5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.MenuStrip8.ResumeLayout(False)
        Me.MenuStrip8.PerformLayout()
        CType(Me.MapClippingPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MenuStrip6.ResumeLayout(False)
        Me.MenuStrip6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.MenuStrip7.ResumeLayout(False)
        Me.MenuStrip7.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
