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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim UltraDataColumn12 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Selected")
        Dim UltraDataColumn13 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Status")
        Dim UltraDataColumn14 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("SongName")
        Dim UltraDataColumn15 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("CurrentFileName")
        Dim UltraDataColumn16 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("NewFileName")
        Dim UltraDataColumn17 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("NewDirectoryLocation")
        Dim UltraDataColumn18 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Artist")
        Dim UltraDataColumn19 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Album")
        Dim UltraDataColumn20 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Title")
        Dim UltraDataColumn21 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("TrackNumber")
        Dim UltraDataColumn22 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("BitRate")
        Dim UltraDataColumn23 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Genre")
        Dim Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Selected")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongName")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CurrentFileName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NewFileName")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NewDirectoryLocation")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Artist")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Album")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Title")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TrackNumber")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BitRate")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Genre")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraCheckEditor2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraOptionSet1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraComboEditor1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraDataSource2 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.StepBar1 = New AudioBot.StepBar()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.UltraCheckEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDataSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraCheckEditor2
        '
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.UltraCheckEditor2.Appearance = Appearance16
        Me.UltraCheckEditor2.BackColor = System.Drawing.Color.Transparent
        Me.UltraCheckEditor2.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraCheckEditor2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UltraCheckEditor2.GlyphInfo = New Infragistics.Win.CheckBoxImageGlyphInfo(CType(resources.GetObject("UltraCheckEditor2.GlyphInfo"), System.Drawing.Bitmap), "Custom checkbox glyphs")
        Me.UltraCheckEditor2.Location = New System.Drawing.Point(417, 117)
        Me.UltraCheckEditor2.Name = "UltraCheckEditor2"
        Me.UltraCheckEditor2.Size = New System.Drawing.Size(24, 20)
        Me.UltraCheckEditor2.TabIndex = 8
        Me.UltraCheckEditor2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraCheckEditor2.Visible = False
        '
        'UltraButton1
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor2 = System.Drawing.Color.Transparent
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(101, Byte), Integer))
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance1.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopUp
        Me.UltraButton1.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.BorderColor = System.Drawing.Color.Transparent
        Appearance2.BorderColor2 = System.Drawing.Color.Transparent
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(101, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton1.HotTrackAppearance = Appearance2
        Me.UltraButton1.Location = New System.Drawing.Point(527, 102)
        Me.UltraButton1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraButton1.Name = "UltraButton1"
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Appearance5.BorderColor = System.Drawing.Color.Transparent
        Appearance5.BorderColor2 = System.Drawing.Color.Transparent
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(101, Byte), Integer))
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton1.PressedAppearance = Appearance5
        Me.UltraButton1.ShowFocusRect = False
        Me.UltraButton1.ShowOutline = False
        Me.UltraButton1.Size = New System.Drawing.Size(90, 28)
        Me.UltraButton1.TabIndex = 0
        Me.UltraButton1.Text = "NEXT"
        Me.UltraButton1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTextEditor1
        '
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.UltraTextEditor1.Appearance = Appearance8
        Me.UltraTextEditor1.AutoSize = False
        Me.UltraTextEditor1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraTextEditor1.Location = New System.Drawing.Point(250, 13)
        Me.UltraTextEditor1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(117, 24)
        Me.UltraTextEditor1.TabIndex = 1
        Me.UltraTextEditor1.Text = "UltraTextEditor1"
        Me.UltraTextEditor1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraOptionSet1
        '
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraOptionSet1.Appearance = Appearance7
        Me.UltraOptionSet1.BackColor = System.Drawing.Color.Transparent
        Me.UltraOptionSet1.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraOptionSet1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSet1.CheckedIndex = 0
        Me.UltraOptionSet1.GlyphInfo = New Infragistics.Win.RadioButtonImageGlyphInfo(CType(resources.GetObject("UltraOptionSet1.GlyphInfo"), System.Drawing.Bitmap), "Custom radio button glyphs")
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem1.DataValue = "Item Number 1"
        ValueListItem1.DisplayText = ""
        ValueListItem2.DataValue = "Item Number 2"
        Me.UltraOptionSet1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraOptionSet1.ItemSpacingVertical = 6
        Me.UltraOptionSet1.Location = New System.Drawing.Point(29, 59)
        Me.UltraOptionSet1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraOptionSet1.Name = "UltraOptionSet1"
        Me.UltraOptionSet1.Size = New System.Drawing.Size(216, 90)
        Me.UltraOptionSet1.TabIndex = 2
        Me.UltraOptionSet1.Text = "Item Number 1"
        Me.UltraOptionSet1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraCheckEditor1
        '
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.UltraCheckEditor1.Appearance = Appearance6
        Me.UltraCheckEditor1.BackColor = System.Drawing.Color.Transparent
        Me.UltraCheckEditor1.BackColorInternal = System.Drawing.Color.Transparent
        Me.UltraCheckEditor1.GlyphInfo = New Infragistics.Win.CheckBoxImageGlyphInfo(CType(resources.GetObject("UltraCheckEditor1.GlyphInfo"), System.Drawing.Bitmap), "Custom checkbox glyphs")
        Me.UltraCheckEditor1.Location = New System.Drawing.Point(29, 13)
        Me.UltraCheckEditor1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraCheckEditor1.Name = "UltraCheckEditor1"
        Me.UltraCheckEditor1.Size = New System.Drawing.Size(140, 20)
        Me.UltraCheckEditor1.TabIndex = 3
        Me.UltraCheckEditor1.Text = "UltraCheckEditor1"
        Me.UltraCheckEditor1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraComboEditor1
        '
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.UltraComboEditor1.Appearance = Appearance9
        Me.UltraComboEditor1.AutoSize = False
        Me.UltraComboEditor1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance10.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.UltraComboEditor1.ButtonAppearance = Appearance10
        Me.UltraComboEditor1.Location = New System.Drawing.Point(250, 59)
        Me.UltraComboEditor1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraComboEditor1.Name = "UltraComboEditor1"
        Me.UltraComboEditor1.Size = New System.Drawing.Size(253, 24)
        Me.UltraComboEditor1.TabIndex = 4
        Me.UltraComboEditor1.Text = "UltraComboEditor1"
        Me.UltraComboEditor1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraComboEditor1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.FontData.UnderlineAsString = "True"
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.FontData.UnderlineAsString = "True"
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.UltraLabel1.HotTrackAppearance = Appearance31
        Me.UltraLabel1.Location = New System.Drawing.Point(527, 63)
        Me.UltraLabel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(69, 15)
        Me.UltraLabel1.TabIndex = 5
        Me.UltraLabel1.Text = "UltraLabel1"
        Me.UltraLabel1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(247, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "example:"
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.UltraDataSource2
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance17
        Band0.ColHeaderLines = 2
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn12.CellAppearance = Appearance19
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        UltraGridColumn12.EditorComponent = Me.UltraCheckEditor2
        Appearance20.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        Appearance20.ImageHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn12.Header.Appearance = Appearance20
        UltraGridColumn12.Header.Caption = ""
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.MaxWidth = 36
        UltraGridColumn12.MinWidth = 36
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn13.CellAppearance = Appearance15
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        Appearance14.ImageHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn13.Header.Appearance = Appearance14
        UltraGridColumn13.Header.Caption = ""
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn13.MaxWidth = 36
        UltraGridColumn13.MinWidth = 36
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn14.Header.Caption = "Song"
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn15.Header.Caption = "Current File Name"
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn16.Header.Caption = "New File Name"
        UltraGridColumn16.Header.VisiblePosition = 4
        UltraGridColumn17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn17.Header.Caption = "New Directory Location"
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridColumn19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn19.Header.VisiblePosition = 7
        UltraGridColumn20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn20.Header.VisiblePosition = 8
        UltraGridColumn21.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance3
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn21.Header.Appearance = Appearance12
        UltraGridColumn21.Header.Caption = "Track #"
        UltraGridColumn21.Header.VisiblePosition = 9
        UltraGridColumn22.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn22.Header.Caption = "Bit Rate"
        UltraGridColumn22.Header.VisiblePosition = 10
        UltraGridColumn23.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn23.Header.VisiblePosition = 11
        Band0.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(Band0)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.UltraGrid1.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.UltraGrid1.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.UltraGrid1.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRowSelector = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleSpecialRowSeparator = Infragistics.Win.UIElementBorderStyle.None
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.BorderColor = System.Drawing.Color.Transparent
        Appearance24.BorderColor2 = System.Drawing.Color.Transparent
        Appearance24.BorderColor3DBase = System.Drawing.Color.Transparent
        Appearance24.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Appearance24.ImageHAlign = Infragistics.Win.HAlign.Right
        Appearance24.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance24
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 2
        Me.UltraGrid1.DisplayLayout.Override.ColumnHeaderTextOrientation = New Infragistics.Win.TextOrientationInfo(0, Infragistics.Win.TextFlowDirection.Horizontal)
        Me.UltraGrid1.DisplayLayout.Override.ColumnSizingArea = Infragistics.Win.UltraWinGrid.ColumnSizingArea.EntireColumn
        Appearance25.BackColor = System.Drawing.SystemColors.Control
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.BackColor2 = System.Drawing.Color.Transparent
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Appearance26.BorderColor2 = System.Drawing.Color.Transparent
        Appearance26.BorderColor3DBase = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.SizeInPoints = 7.5!
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Appearance26.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.HotTrackHeaderAppearance = Appearance27
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(227, Byte), Integer))
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.HotTrackRowAppearance = Appearance30
        Me.UltraGrid1.DisplayLayout.Override.MinRowHeight = 22
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.BackColor2 = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorHeaderAppearance = Appearance33
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.UltraGrid1.DisplayLayout.RowConnectorColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        UltraScrollBarLook1.Appearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        UltraScrollBarLook1.ButtonAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        UltraScrollBarLook1.ThumbAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        UltraScrollBarLook1.TrackAppearance = Appearance41
        UltraScrollBarLook1.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.VisualStudio2005
        Me.UltraGrid1.DisplayLayout.ScrollBarLook = UltraScrollBarLook1
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(46, 176)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(457, 83)
        Me.UltraGrid1.TabIndex = 7
        Me.UltraGrid1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraGrid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraDataSource2
        '
        UltraDataColumn12.DataType = GetType(Boolean)
        Me.UltraDataSource2.Band.Columns.AddRange(New Object() {UltraDataColumn12, UltraDataColumn13, UltraDataColumn14, UltraDataColumn15, UltraDataColumn16, UltraDataColumn17, UltraDataColumn18, UltraDataColumn19, UltraDataColumn20, UltraDataColumn21, UltraDataColumn22, UltraDataColumn23})
        Me.UltraDataSource2.Rows.AddRange(New Object() {New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Selected", True, "Status", "OK", "SongName", "My Song Title", "CurrentFileName", "1 SongName.mp3", "NewFileName", "01 - Song Name - Artitst.mp3", "NewDirectoryLocation", "C:\Users\Jane Doe\Music", "Artist", "Artitst", "Album", "Albumn", "Title", "Song Name", "TrackNumber", "01", "BitRate", "128kbps", "Genre", "Indie"}), New Infragistics.Win.UltraWinDataSource.UltraDataRow(New Object() {"Status", "!", "SongName", "Another Song", "CurrentFileName", "2 Another Song.mp3", "NewFileName", "02 - Another Song - Artist"})})
        '
        'UltraButton2
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Appearance29.BackColor2 = System.Drawing.Color.Transparent
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.UltraButton2.Appearance = Appearance29
        Me.UltraButton2.AutoSize = True
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopUp
        Me.UltraButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Appearance32.BackColor2 = System.Drawing.Color.Transparent
        Appearance32.ForeColor = System.Drawing.Color.Gray
        Me.UltraButton2.HotTrackAppearance = Appearance32
        Me.UltraButton2.Location = New System.Drawing.Point(658, 16)
        Me.UltraButton2.Name = "UltraButton2"
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Appearance36.BackColor2 = System.Drawing.Color.Transparent
        Appearance36.BorderColor = System.Drawing.Color.Transparent
        Me.UltraButton2.PressedAppearance = Appearance36
        Me.UltraButton2.ShowOutline = False
        Me.UltraButton2.Size = New System.Drawing.Size(61, 21)
        Me.UltraButton2.TabIndex = 11
        Me.UltraButton2.Text = "settings"
        Me.UltraButton2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Appearance42.BackColor2 = System.Drawing.Color.Transparent
        Appearance42.BorderColor = System.Drawing.Color.Transparent
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.UltraButton3.Appearance = Appearance42
        Me.UltraButton3.AutoSize = True
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopUp
        Me.UltraButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.BackColor2 = System.Drawing.Color.Transparent
        Appearance37.ForeColor = System.Drawing.Color.Gray
        Me.UltraButton3.HotTrackAppearance = Appearance37
        Me.UltraButton3.Location = New System.Drawing.Point(725, 16)
        Me.UltraButton3.Name = "UltraButton3"
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.BackColor2 = System.Drawing.Color.Transparent
        Appearance43.BorderColor = System.Drawing.Color.Transparent
        Me.UltraButton3.PressedAppearance = Appearance43
        Me.UltraButton3.ShowOutline = False
        Me.UltraButton3.Size = New System.Drawing.Size(38, 21)
        Me.UltraButton3.TabIndex = 12
        Me.UltraButton3.Text = "help"
        Me.UltraButton3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Appearance44.BackColor2 = System.Drawing.Color.Transparent
        Appearance44.BorderColor = System.Drawing.Color.Transparent
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.UltraButton4.Appearance = Appearance44
        Me.UltraButton4.AutoSize = True
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopUp
        Me.UltraButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Appearance45.BackColor2 = System.Drawing.Color.Transparent
        Appearance45.ForeColor = System.Drawing.Color.Gray
        Me.UltraButton4.HotTrackAppearance = Appearance45
        Me.UltraButton4.Location = New System.Drawing.Point(769, 15)
        Me.UltraButton4.Name = "UltraButton4"
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Appearance46.BackColor2 = System.Drawing.Color.Transparent
        Appearance46.BorderColor = System.Drawing.Color.Transparent
        Me.UltraButton4.PressedAppearance = Appearance46
        Me.UltraButton4.ShowOutline = False
        Me.UltraButton4.Size = New System.Drawing.Size(47, 21)
        Me.UltraButton4.TabIndex = 13
        Me.UltraButton4.Text = "about"
        Me.UltraButton4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton5
        '
        Appearance47.BackColor = System.Drawing.Color.Transparent
        Appearance47.BorderColor = System.Drawing.Color.Transparent
        Appearance47.BorderColor2 = System.Drawing.Color.Transparent
        Appearance47.ForeColor = System.Drawing.Color.White
        Appearance47.ImageBackground = My.Resources.BlackButtonNorm
        Appearance47.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton5.Appearance = Appearance47
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopUp
        Me.UltraButton5.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Appearance48.BorderColor = System.Drawing.Color.Transparent
        Appearance48.BorderColor2 = System.Drawing.Color.Transparent
        Appearance48.ForeColor = System.Drawing.Color.White
        Appearance48.ImageBackground = My.Resources.BlackButtonOver
        Appearance48.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton5.HotTrackAppearance = Appearance48
        Me.UltraButton5.Location = New System.Drawing.Point(673, 231)
        Me.UltraButton5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraButton5.Name = "UltraButton5"
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Appearance49.BorderColor = System.Drawing.Color.Transparent
        Appearance49.BorderColor2 = System.Drawing.Color.Transparent
        Appearance49.ImageBackground = My.Resources.BlackButtonPressed
        Appearance49.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraButton5.PressedAppearance = Appearance49
        Me.UltraButton5.ShowFocusRect = False
        Me.UltraButton5.ShowOutline = False
        Me.UltraButton5.Size = New System.Drawing.Size(95, 35)
        Me.UltraButton5.TabIndex = 15
        Me.UltraButton5.Text = "NEXT"
        Me.UltraButton5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTextEditor2
        '
        Appearance50.BorderColor = System.Drawing.Color.Black
        Appearance50.FontData.BoldAsString = "True"
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance50.ImageBackground = My.Resources.TextBoxInnerShadow2
        Appearance50.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraTextEditor2.Appearance = Appearance50
        Me.UltraTextEditor2.AutoSize = False
        Me.UltraTextEditor2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraTextEditor2.Location = New System.Drawing.Point(199, 334)
        Me.UltraTextEditor2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.NullText = "-         -        -        -"
        Appearance51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Appearance51.TextHAlignAsString = "Center"
        Me.UltraTextEditor2.NullTextAppearance = Appearance51
        Me.UltraTextEditor2.Size = New System.Drawing.Size(310, 25)
        Me.UltraTextEditor2.TabIndex = 16
        Me.UltraTextEditor2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'StepBar1
        '
        Me.StepBar1.BackColor = System.Drawing.Color.Transparent
        Me.StepBar1.BackgroundImage = CType(resources.GetObject("StepBar1.BackgroundImage"), System.Drawing.Image)
        Me.StepBar1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StepBar1.Location = New System.Drawing.Point(316, 143)
        Me.StepBar1.MaximumSize = New System.Drawing.Size(0, 15)
        Me.StepBar1.MinimumSize = New System.Drawing.Size(150, 15)
        Me.StepBar1.Name = "StepBar1"
        Me.StepBar1.Size = New System.Drawing.Size(150, 15)
        Me.StepBar1.TabIndex = 14
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(616, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 2)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(648, 366)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(168, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 611)
        Me.Controls.Add(Me.UltraTextEditor2)
        Me.Controls.Add(Me.UltraButton5)
        Me.Controls.Add(Me.StepBar1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.UltraButton4)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.UltraCheckEditor2)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraComboEditor1)
        Me.Controls.Add(Me.UltraCheckEditor1)
        Me.Controls.Add(Me.UltraOptionSet1)
        Me.Controls.Add(Me.UltraTextEditor1)
        Me.Controls.Add(Me.UltraButton1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.UltraCheckEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDataSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraOptionSet1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraCheckEditor1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraComboEditor1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraDataSource2 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents UltraCheckEditor2 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents StepBar1 As AudioBot.StepBar
    Friend WithEvents UltraButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor

End Class
