Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Info, "", Infragistics.Win.DefaultableBoolean.[True])
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Click to select and add a property to use in the new folder path", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Click to select and add a property to use in the new file name", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Pause the renaming and organization of files", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Stop the renaming and organization of files", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim ScrollBarLook7 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook8 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook9 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook10 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Selected", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SongName")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CurrentFileName")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NewFileName")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NewDirectoryLocation")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Artist", -1, 595897282)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Album")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Title")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TrackNumber")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BitRate")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Genre")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FilePath")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Year")
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook11 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Selected")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Status")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("SongName")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("CurrentFileName")
        Dim UltraDataColumn5 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("NewFileName")
        Dim UltraDataColumn6 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("NewDirectoryLocation")
        Dim UltraDataColumn7 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Artist")
        Dim UltraDataColumn8 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Album")
        Dim UltraDataColumn9 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Title")
        Dim UltraDataColumn10 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("TrackNumber")
        Dim UltraDataColumn11 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("BitRate")
        Dim UltraDataColumn12 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Genre")
        Dim UltraDataColumn13 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("FilePath")
        Dim UltraDataColumn14 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("Year")
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Commit the changes to the ID3 tag information in the files", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Remove the file names from the list", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Check all file names in the list", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Add files and sub-files within a folder", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Add files to the list", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("FileNameMenu")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("album")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("artist")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("bitrate")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("genre")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("songtitle")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("tracknumber")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Year")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("album")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("songtitle")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("tracknumber")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("artist")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("bitrate")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("genre")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("FolderNameMenu")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("album")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("artist")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("bitrate")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Year")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Year")
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlStep1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkSortFiles = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ddFileFormat = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtTargetDir = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ddDirFormat = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.chkDeleteDir = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chkMovePics = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lblDirExample = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnDirTags = New Infragistics.Win.Misc.UltraButton()
        Me.btnBrowse = New Infragistics.Win.Misc.UltraButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnFileTags = New Infragistics.Win.Misc.UltraButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblExample = New System.Windows.Forms.Label()
        Me.VScrollBar1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.HScrollBar1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.lblStepTitle = New System.Windows.Forms.Label()
        Me.lblStepDescription = New System.Windows.Forms.Label()
        Me.btnBack = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.lblStepNum = New System.Windows.Forms.Label()
        Me.lblStepBarDescription = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StepBar1 = New StepBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblTrialInfo = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnAbout = New Infragistics.Win.Misc.UltraButton()
        Me.btnHelp = New Infragistics.Win.Misc.UltraButton()
        Me.btnSettings = New Infragistics.Win.Misc.UltraButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnlSettings = New System.Windows.Forms.Panel()
        Me.VScrollbar5 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.HScrollbar5 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.radBGs = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.pnlStep4 = New System.Windows.Forms.Panel()
        Me.VScrollBar4 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.HScrollBar4 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.btnPause = New Infragistics.Win.Misc.UltraButton()
        Me.btnStop = New Infragistics.Win.Misc.UltraButton()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblCurrentFile = New System.Windows.Forms.Label()
        Me.lblFileCounter = New System.Windows.Forms.Label()
        Me.pnlStep3 = New System.Windows.Forms.Panel()
        Me.VScrollBar3 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.HScrollBar3 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblRemoveDirs = New System.Windows.Forms.Label()
        Me.lblCopyArt = New System.Windows.Forms.Label()
        Me.lblDirNameFormat = New System.Windows.Forms.Label()
        Me.lblTargetDirPath = New System.Windows.Forms.Label()
        Me.lblSortFiles = New System.Windows.Forms.Label()
        Me.lblNumFiles = New System.Windows.Forms.Label()
        Me.lblFileFormat = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlStep2 = New System.Windows.Forms.Panel()
        Me.VScrollBar2 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.HScrollBar2 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grdFiles = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsFiles = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblTrialAdd = New System.Windows.Forms.Label()
        Me.btnUpdate = New Infragistics.Win.Misc.UltraButton()
        Me.btnClearList = New Infragistics.Win.Misc.UltraButton()
        Me.btnSelectAll = New Infragistics.Win.Misc.UltraButton()
        Me.btnAddFolder = New Infragistics.Win.Misc.UltraButton()
        Me.btnAddFiles = New Infragistics.Win.Misc.UltraButton()
        Me.ttm1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me._frmMain_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.tbm1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._frmMain_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmMain_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmMain_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.ttm2 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.ofd1 = New System.Windows.Forms.OpenFileDialog()
        Me.fbd1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.pnlStep1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.chkSortFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddFileFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.txtTargetDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddDirFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeleteDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMovePics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScrollBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScrollBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnlSettings.SuspendLayout()
        CType(Me.VScrollbar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScrollbar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.radBGs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStep4.SuspendLayout()
        CType(Me.VScrollBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScrollBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.pnlStep3.SuspendLayout()
        CType(Me.VScrollBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScrollBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.pnlStep2.SuspendLayout()
        CType(Me.VScrollBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScrollBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.grdFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.tbm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStep1
        '
        Me.pnlStep1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStep1.Controls.Add(Me.Panel3)
        Me.pnlStep1.Controls.Add(Me.VScrollBar1)
        Me.pnlStep1.Controls.Add(Me.HScrollBar1)
        Me.pnlStep1.Location = New System.Drawing.Point(2, 72)
        Me.pnlStep1.Name = "pnlStep1"
        Me.pnlStep1.Size = New System.Drawing.Size(798, 362)
        Me.pnlStep1.TabIndex = 0
        Me.pnlStep1.Tag = "1"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.chkSortFiles)
        Me.Panel3.Controls.Add(Me.ddFileFormat)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.btnFileTags)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lblExample)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(692, 290)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(782, 346)
        Me.Panel3.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(38, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "File Name Format:"
        '
        'chkSortFiles
        '
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.chkSortFiles.Appearance = Appearance1
        Me.chkSortFiles.BackColor = System.Drawing.Color.Transparent
        Me.chkSortFiles.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkSortFiles.GlyphInfo = New Infragistics.Win.CheckBoxImageGlyphInfo(CType(resources.GetObject("chkSortFiles.GlyphInfo"), System.Drawing.Bitmap), "Custom checkbox glyphs")
        Me.chkSortFiles.Location = New System.Drawing.Point(41, 96)
        Me.chkSortFiles.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkSortFiles.Name = "chkSortFiles"
        Me.chkSortFiles.Size = New System.Drawing.Size(214, 20)
        Me.chkSortFiles.TabIndex = 20
        Me.chkSortFiles.Text = "Sort music files into folders"
        Me.chkSortFiles.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ddFileFormat
        '
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ddFileFormat.Appearance = Appearance2
        Me.ddFileFormat.AutoSize = False
        Me.ddFileFormat.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance3.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ddFileFormat.ButtonAppearance = Appearance3
        Me.ddFileFormat.Location = New System.Drawing.Point(173, 8)
        Me.ddFileFormat.Margin = New System.Windows.Forms.Padding(5, 4, 5, 6)
        Me.ddFileFormat.Name = "ddFileFormat"
        Me.ddFileFormat.Size = New System.Drawing.Size(335, 24)
        Me.ddFileFormat.TabIndex = 8
        Me.ddFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
        Me.ddFileFormat.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.ddFileFormat.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txtTargetDir)
        Me.Panel10.Controls.Add(Me.ddDirFormat)
        Me.Panel10.Controls.Add(Me.chkDeleteDir)
        Me.Panel10.Controls.Add(Me.chkMovePics)
        Me.Panel10.Controls.Add(Me.lblDirExample)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.btnDirTags)
        Me.Panel10.Controls.Add(Me.btnBrowse)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Enabled = False
        Me.Panel10.Location = New System.Drawing.Point(41, 120)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(651, 163)
        Me.Panel10.TabIndex = 19
        '
        'txtTargetDir
        '
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance4.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtTargetDir.Appearance = Appearance4
        Me.txtTargetDir.AutoSize = False
        Me.txtTargetDir.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTargetDir.Location = New System.Drawing.Point(132, 6)
        Me.txtTargetDir.Name = "txtTargetDir"
        Me.txtTargetDir.Size = New System.Drawing.Size(335, 23)
        Me.txtTargetDir.TabIndex = 21
        Me.txtTargetDir.UseFlatMode = Infragistics.Win.DefaultableBoolean.[False]
        Me.txtTargetDir.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.txtTargetDir.WordWrap = False
        '
        'ddDirFormat
        '
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ddDirFormat.Appearance = Appearance5
        Me.ddDirFormat.AutoSize = False
        Me.ddDirFormat.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance6.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.ddDirFormat.ButtonAppearance = Appearance6
        Me.ddDirFormat.Location = New System.Drawing.Point(132, 38)
        Me.ddDirFormat.Margin = New System.Windows.Forms.Padding(5, 4, 5, 6)
        Me.ddDirFormat.Name = "ddDirFormat"
        Me.ddDirFormat.Size = New System.Drawing.Size(335, 24)
        Me.ddDirFormat.TabIndex = 31
        Me.ddDirFormat.Text = "[artist]\[album]"
        Me.ddDirFormat.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.ddDirFormat.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'chkDeleteDir
        '
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.chkDeleteDir.Appearance = Appearance7
        Me.chkDeleteDir.BackColor = System.Drawing.Color.Transparent
        Me.chkDeleteDir.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDeleteDir.Checked = True
        Me.chkDeleteDir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeleteDir.GlyphInfo = New Infragistics.Win.CheckBoxImageGlyphInfo(CType(resources.GetObject("chkDeleteDir.GlyphInfo"), System.Drawing.Bitmap), "Custom checkbox glyphs")
        Me.chkDeleteDir.Location = New System.Drawing.Point(60, 135)
        Me.chkDeleteDir.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkDeleteDir.Name = "chkDeleteDir"
        Me.chkDeleteDir.Size = New System.Drawing.Size(287, 20)
        Me.chkDeleteDir.TabIndex = 30
        Me.chkDeleteDir.Text = "Delete old directory if empty when done"
        Me.chkDeleteDir.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'chkMovePics
        '
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.chkMovePics.Appearance = Appearance8
        Me.chkMovePics.BackColor = System.Drawing.Color.Transparent
        Me.chkMovePics.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkMovePics.Checked = True
        Me.chkMovePics.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMovePics.GlyphInfo = New Infragistics.Win.CheckBoxImageGlyphInfo(CType(resources.GetObject("chkMovePics.GlyphInfo"), System.Drawing.Bitmap), "Custom checkbox glyphs")
        Me.chkMovePics.Location = New System.Drawing.Point(60, 107)
        Me.chkMovePics.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkMovePics.Name = "chkMovePics"
        Me.chkMovePics.Size = New System.Drawing.Size(374, 20)
        Me.chkMovePics.TabIndex = 29
        Me.chkMovePics.Text = "Move pictures and other files and folders to new directory"
        Me.chkMovePics.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblDirExample
        '
        Me.lblDirExample.AutoEllipsis = True
        Me.lblDirExample.AutoSize = True
        Me.lblDirExample.BackColor = System.Drawing.Color.Transparent
        Me.lblDirExample.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirExample.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblDirExample.Location = New System.Drawing.Point(130, 77)
        Me.lblDirExample.MaximumSize = New System.Drawing.Size(525, 17)
        Me.lblDirExample.Name = "lblDirExample"
        Me.lblDirExample.Size = New System.Drawing.Size(440, 13)
        Me.lblDirExample.TabIndex = 28
        Me.lblDirExample.Text = "C:\Users\Pat Sample\Music\The White Stripes\Icky Thump"
        UltraToolTipInfo1.Enabled = Infragistics.Win.DefaultableBoolean.[True]
        UltraToolTipInfo1.ToolTipImage = Infragistics.Win.ToolTipImage.Info
        Me.ttm1.SetUltraToolTip(Me.lblDirExample, UltraToolTipInfo1)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(57, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "example:"
        '
        'btnDirTags
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.BackColor2 = System.Drawing.Color.Transparent
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Appearance9.FontData.UnderlineAsString = "True"
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnDirTags.Appearance = Appearance9
        Me.btnDirTags.AutoSize = True
        Me.btnDirTags.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnDirTags.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.BackColor2 = System.Drawing.Color.Transparent
        Appearance10.FontData.UnderlineAsString = "True"
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnDirTags.HotTrackAppearance = Appearance10
        Me.btnDirTags.Location = New System.Drawing.Point(475, 40)
        Me.btnDirTags.Name = "btnDirTags"
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.BackColor2 = System.Drawing.Color.Transparent
        Appearance11.BorderColor = System.Drawing.Color.Transparent
        Me.btnDirTags.PressedAppearance = Appearance11
        Me.btnDirTags.ShowOutline = False
        Me.btnDirTags.Size = New System.Drawing.Size(118, 21)
        Me.btnDirTags.TabIndex = 26
        Me.btnDirTags.Text = "ID3/Tag Properties"
        UltraToolTipInfo2.ToolTipText = "Click to select and add a property to use in the new folder path"
        Me.ttm2.SetUltraToolTip(Me.btnDirTags, UltraToolTipInfo2)
        Me.btnDirTags.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnDirTags.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnDirTags.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnBrowse
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.BorderColor = System.Drawing.Color.Transparent
        Appearance12.BorderColor2 = System.Drawing.Color.Transparent
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance56.ImageBackground"), System.Drawing.Image)
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBrowse.Appearance = Appearance12
        Me.btnBrowse.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnBrowse.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance13.BackColor = System.Drawing.Color.Transparent
        Appearance13.BorderColor = System.Drawing.Color.Transparent
        Appearance13.BorderColor2 = System.Drawing.Color.Transparent
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance57.ImageBackground"), System.Drawing.Image)
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBrowse.HotTrackAppearance = Appearance13
        Me.btnBrowse.Location = New System.Drawing.Point(475, 3)
        Me.btnBrowse.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnBrowse.Name = "btnBrowse"
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.BorderColor = System.Drawing.Color.Transparent
        Appearance14.BorderColor2 = System.Drawing.Color.Transparent
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance58.ImageBackground"), System.Drawing.Image)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBrowse.PressedAppearance = Appearance14
        Me.btnBrowse.ShowFocusRect = False
        Me.btnBrowse.ShowOutline = False
        Me.btnBrowse.Size = New System.Drawing.Size(90, 28)
        Me.btnBrowse.TabIndex = 25
        Me.btnBrowse.Text = "BROWSE..."
        Me.btnBrowse.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnBrowse.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnBrowse.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Directory Format:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Target Directory:"
        '
        'btnFileTags
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.BackColor2 = System.Drawing.Color.Transparent
        Appearance15.BorderColor = System.Drawing.Color.Transparent
        Appearance15.FontData.UnderlineAsString = "True"
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnFileTags.Appearance = Appearance15
        Me.btnFileTags.AutoSize = True
        Me.btnFileTags.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnFileTags.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.BackColor2 = System.Drawing.Color.Transparent
        Appearance16.FontData.UnderlineAsString = "True"
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnFileTags.HotTrackAppearance = Appearance16
        Me.btnFileTags.Location = New System.Drawing.Point(516, 10)
        Me.btnFileTags.Name = "btnFileTags"
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.BackColor2 = System.Drawing.Color.Transparent
        Appearance17.BorderColor = System.Drawing.Color.Transparent
        Me.btnFileTags.PressedAppearance = Appearance17
        Me.btnFileTags.ShowOutline = False
        Me.btnFileTags.Size = New System.Drawing.Size(118, 21)
        Me.btnFileTags.TabIndex = 16
        Me.btnFileTags.Text = "ID3/Tag Properties"
        UltraToolTipInfo3.ToolTipText = "Click to select and add a property to use in the new file name"
        Me.ttm2.SetUltraToolTip(Me.btnFileTags, UltraToolTipInfo3)
        Me.btnFileTags.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnFileTags.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnFileTags.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(98, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "example:"
        '
        'lblExample
        '
        Me.lblExample.AutoEllipsis = True
        Me.lblExample.AutoSize = True
        Me.lblExample.BackColor = System.Drawing.Color.Transparent
        Me.lblExample.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExample.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblExample.Location = New System.Drawing.Point(171, 43)
        Me.lblExample.MaximumSize = New System.Drawing.Size(525, 17)
        Me.lblExample.Name = "lblExample"
        Me.lblExample.Size = New System.Drawing.Size(287, 13)
        Me.lblExample.TabIndex = 18
        Me.lblExample.Text = "09 - The White Stripes - Rag and Bone.mp3"
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar1.Location = New System.Drawing.Point(782, 0)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.NonAutoSize = New System.Drawing.Size(18, 400)
        Me.VScrollBar1.ScrollBarInfo.Enabled = True
        Me.VScrollBar1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook1.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook1.ButtonAppearance = Appearance19
        ScrollBarLook1.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance21
        Me.VScrollBar1.ScrollBarInfo.ScrollBarLook = ScrollBarLook1
        Me.VScrollBar1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScrollBar1.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.VScrollBar1.Size = New System.Drawing.Size(16, 346)
        Me.VScrollBar1.TabIndex = 21
        Me.VScrollBar1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.VScrollBar1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.VScrollBar1.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar1.Location = New System.Drawing.Point(0, 346)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.NonAutoSize = New System.Drawing.Size(80, 18)
        Me.HScrollBar1.ScrollBarInfo.Enabled = True
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook2.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook2.ButtonAppearance = Appearance23
        ScrollBarLook2.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance25
        Me.HScrollBar1.ScrollBarInfo.ScrollBarLook = ScrollBarLook2
        Me.HScrollBar1.ScrollBarInfo.SetFocusOnClick = True
        Me.HScrollBar1.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.HScrollBar1.Size = New System.Drawing.Size(798, 16)
        Me.HScrollBar1.TabIndex = 23
        Me.HScrollBar1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.HScrollBar1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.HScrollBar1.Visible = False
        '
        'lblStepTitle
        '
        Me.lblStepTitle.AutoSize = True
        Me.lblStepTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblStepTitle.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblStepTitle.Location = New System.Drawing.Point(-2, 0)
        Me.lblStepTitle.Name = "lblStepTitle"
        Me.lblStepTitle.Size = New System.Drawing.Size(294, 20)
        Me.lblStepTitle.TabIndex = 19
        Me.lblStepTitle.Text = "File Name Format and Folders"
        '
        'lblStepDescription
        '
        Me.lblStepDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblStepDescription.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblStepDescription.Location = New System.Drawing.Point(-1, 24)
        Me.lblStepDescription.Name = "lblStepDescription"
        Me.lblStepDescription.Size = New System.Drawing.Size(416, 36)
        Me.lblStepDescription.TabIndex = 18
        Me.lblStepDescription.Text = "Set information defining how you want your music files named and if you want to s" & _
            "ort the files into folders."
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Appearance26.BorderColor2 = System.Drawing.Color.Transparent
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance214.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBack.Appearance = Appearance26
        Me.btnBack.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.BorderColor = System.Drawing.Color.Transparent
        Appearance27.BorderColor2 = System.Drawing.Color.Transparent
        Appearance27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance215.ImageBackground"), System.Drawing.Image)
        Appearance27.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBack.HotTrackAppearance = Appearance27
        Me.btnBack.Location = New System.Drawing.Point(563, 569)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnBack.Name = "btnBack"
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.BorderColor2 = System.Drawing.Color.Transparent
        Appearance28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance28.ImageBackground = CType(resources.GetObject("Appearance216.ImageBackground"), System.Drawing.Image)
        Appearance28.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnBack.PressedAppearance = Appearance28
        Me.btnBack.ShowFocusRect = False
        Me.btnBack.ShowOutline = False
        Me.btnBack.Size = New System.Drawing.Size(90, 28)
        Me.btnBack.TabIndex = 20
        Me.btnBack.Text = "BACK"
        Me.btnBack.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnBack.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnBack.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Appearance29.BorderColor2 = System.Drawing.Color.Transparent
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance4.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnCancel.Appearance = Appearance29
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.BorderColor = System.Drawing.Color.Transparent
        Appearance30.BorderColor2 = System.Drawing.Color.Transparent
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnCancel.HotTrackAppearance = Appearance30
        Me.btnCancel.Location = New System.Drawing.Point(769, 569)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnCancel.Name = "btnCancel"
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.BorderColor = System.Drawing.Color.Transparent
        Appearance31.BorderColor2 = System.Drawing.Color.Transparent
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance6.ImageBackground"), System.Drawing.Image)
        Appearance31.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnCancel.PressedAppearance = Appearance31
        Me.btnCancel.ShowFocusRect = False
        Me.btnCancel.ShowOutline = False
        Me.btnCancel.Size = New System.Drawing.Size(90, 28)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Appearance32.BorderColor = System.Drawing.Color.Transparent
        Appearance32.BorderColor2 = System.Drawing.Color.Transparent
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance217.ImageBackground"), System.Drawing.Image)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnNext.Appearance = Appearance32
        Me.btnNext.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnNext.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Appearance33.BorderColor = System.Drawing.Color.Transparent
        Appearance33.BorderColor2 = System.Drawing.Color.Transparent
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance33.ImageBackground = CType(resources.GetObject("Appearance218.ImageBackground"), System.Drawing.Image)
        Appearance33.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnNext.HotTrackAppearance = Appearance33
        Me.btnNext.Location = New System.Drawing.Point(653, 569)
        Me.btnNext.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnNext.Name = "btnNext"
        Appearance34.BackColor = System.Drawing.Color.Transparent
        Appearance34.BorderColor = System.Drawing.Color.Transparent
        Appearance34.BorderColor2 = System.Drawing.Color.Transparent
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance34.ImageBackground = CType(resources.GetObject("Appearance219.ImageBackground"), System.Drawing.Image)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnNext.PressedAppearance = Appearance34
        Me.btnNext.ShowFocusRect = False
        Me.btnNext.ShowOutline = False
        Me.btnNext.Size = New System.Drawing.Size(90, 28)
        Me.btnNext.TabIndex = 18
        Me.btnNext.Text = "NEXT"
        Me.btnNext.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnNext.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnNext.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblStepNum
        '
        Me.lblStepNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStepNum.AutoSize = True
        Me.lblStepNum.BackColor = System.Drawing.Color.Transparent
        Me.lblStepNum.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblStepNum.Location = New System.Drawing.Point(52, 538)
        Me.lblStepNum.Name = "lblStepNum"
        Me.lblStepNum.Size = New System.Drawing.Size(72, 23)
        Me.lblStepNum.TabIndex = 17
        Me.lblStepNum.Text = "Step 1"
        '
        'lblStepBarDescription
        '
        Me.lblStepBarDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStepBarDescription.AutoSize = True
        Me.lblStepBarDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblStepBarDescription.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepBarDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblStepBarDescription.Location = New System.Drawing.Point(53, 562)
        Me.lblStepBarDescription.Name = "lblStepBarDescription"
        Me.lblStepBarDescription.Size = New System.Drawing.Size(223, 13)
        Me.lblStepBarDescription.TabIndex = 16
        Me.lblStepBarDescription.Text = "Configure file names and folder paths"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblStepNum)
        Me.Panel1.Controls.Add(Me.lblStepBarDescription)
        Me.Panel1.Controls.Add(Me.btnBack)
        Me.Panel1.Controls.Add(Me.StepBar1)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnNext)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(873, 671)
        Me.Panel1.TabIndex = 0
        '
        'StepBar1
        '
        Me.StepBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StepBar1.BackColor = System.Drawing.Color.Transparent
        Me.StepBar1.BackgroundImage = CType(resources.GetObject("StepBar1.BackgroundImage"), System.Drawing.Image)
        Me.StepBar1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StepBar1.Location = New System.Drawing.Point(51, 580)
        Me.StepBar1.MaximumSize = New System.Drawing.Size(400, 15)
        Me.StepBar1.MinimumSize = New System.Drawing.Size(150, 15)
        Me.StepBar1.Name = "StepBar1"
        Me.StepBar1.Size = New System.Drawing.Size(309, 15)
        Me.StepBar1.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblTrialInfo)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.btnAbout)
        Me.Panel2.Controls.Add(Me.btnHelp)
        Me.Panel2.Controls.Add(Me.btnSettings)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(873, 75)
        Me.Panel2.TabIndex = 0
        '
        'lblTrialInfo
        '
        Me.lblTrialInfo.AutoSize = True
        Me.lblTrialInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblTrialInfo.Font = New System.Drawing.Font("Verdana", 10.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrialInfo.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTrialInfo.Location = New System.Drawing.Point(196, 26)
        Me.lblTrialInfo.Name = "lblTrialInfo"
        Me.lblTrialInfo.Size = New System.Drawing.Size(343, 18)
        Me.lblTrialInfo.TabIndex = 19
        Me.lblTrialInfo.Text = "Trial version. Only %DAYS% day(s) left!"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(666, 42)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 2)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'btnAbout
        '
        Me.btnAbout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Appearance35.BackColor2 = System.Drawing.Color.Transparent
        Appearance35.BorderColor = System.Drawing.Color.Transparent
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.btnAbout.Appearance = Appearance35
        Me.btnAbout.AutoSize = True
        Me.btnAbout.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAbout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Appearance36.BackColor2 = System.Drawing.Color.Transparent
        Appearance36.ForeColor = System.Drawing.Color.Gray
        Me.btnAbout.HotTrackAppearance = Appearance36
        Me.btnAbout.Location = New System.Drawing.Point(819, 22)
        Me.btnAbout.Name = "btnAbout"
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.BackColor2 = System.Drawing.Color.Transparent
        Appearance37.BorderColor = System.Drawing.Color.Transparent
        Me.btnAbout.PressedAppearance = Appearance37
        Me.btnAbout.ShowOutline = False
        Me.btnAbout.Size = New System.Drawing.Size(47, 21)
        Me.btnAbout.TabIndex = 17
        Me.btnAbout.Text = "about"
        Me.btnAbout.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAbout.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Appearance38.BackColor2 = System.Drawing.Color.Transparent
        Appearance38.BorderColor = System.Drawing.Color.Transparent
        Appearance38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.btnHelp.Appearance = Appearance38
        Me.btnHelp.AutoSize = True
        Me.btnHelp.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Appearance39.BackColor2 = System.Drawing.Color.Transparent
        Appearance39.ForeColor = System.Drawing.Color.Gray
        Me.btnHelp.HotTrackAppearance = Appearance39
        Me.btnHelp.Location = New System.Drawing.Point(775, 22)
        Me.btnHelp.Name = "btnHelp"
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Appearance40.BackColor2 = System.Drawing.Color.Transparent
        Appearance40.BorderColor = System.Drawing.Color.Transparent
        Me.btnHelp.PressedAppearance = Appearance40
        Me.btnHelp.ShowOutline = False
        Me.btnHelp.Size = New System.Drawing.Size(38, 21)
        Me.btnHelp.TabIndex = 16
        Me.btnHelp.Text = "help"
        Me.btnHelp.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnHelp.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnHelp.Visible = False
        '
        'btnSettings
        '
        Me.btnSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Appearance41.BackColor2 = System.Drawing.Color.Transparent
        Appearance41.BorderColor = System.Drawing.Color.Transparent
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.btnSettings.Appearance = Appearance41
        Me.btnSettings.AutoSize = True
        Me.btnSettings.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSettings.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Appearance42.BackColor2 = System.Drawing.Color.Transparent
        Appearance42.ForeColor = System.Drawing.Color.Gray
        Me.btnSettings.HotTrackAppearance = Appearance42
        Me.btnSettings.Location = New System.Drawing.Point(757, 22)
        Me.btnSettings.Name = "btnSettings"
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.BackColor2 = System.Drawing.Color.Transparent
        Appearance43.BorderColor = System.Drawing.Color.Transparent
        Me.btnSettings.PressedAppearance = Appearance43
        Me.btnSettings.ShowOutline = False
        Me.btnSettings.Size = New System.Drawing.Size(61, 21)
        Me.btnSettings.TabIndex = 15
        Me.btnSettings.Text = "settings"
        Me.btnSettings.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnSettings.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(168, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.lblStepTitle)
        Me.Panel4.Controls.Add(Me.lblStepDescription)
        Me.Panel4.Controls.Add(Me.pnlStep1)
        Me.Panel4.Controls.Add(Me.pnlSettings)
        Me.Panel4.Controls.Add(Me.pnlStep4)
        Me.Panel4.Controls.Add(Me.pnlStep3)
        Me.Panel4.Controls.Add(Me.pnlStep2)
        Me.Panel4.Location = New System.Drawing.Point(52, 98)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(803, 437)
        Me.Panel4.TabIndex = 21
        '
        'pnlSettings
        '
        Me.pnlSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSettings.Controls.Add(Me.VScrollbar5)
        Me.pnlSettings.Controls.Add(Me.HScrollbar5)
        Me.pnlSettings.Controls.Add(Me.Panel11)
        Me.pnlSettings.Location = New System.Drawing.Point(2, 72)
        Me.pnlSettings.Name = "pnlSettings"
        Me.pnlSettings.Size = New System.Drawing.Size(798, 362)
        Me.pnlSettings.TabIndex = 23
        Me.pnlSettings.Tag = "Settings"
        Me.pnlSettings.Visible = False
        '
        'VScrollbar5
        '
        Me.VScrollbar5.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollbar5.Location = New System.Drawing.Point(782, 0)
        Me.VScrollbar5.Name = "VScrollbar5"
        Me.VScrollbar5.NonAutoSize = New System.Drawing.Size(18, 400)
        Me.VScrollbar5.ScrollBarInfo.Enabled = True
        Me.VScrollbar5.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook3.Appearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook3.ButtonAppearance = Appearance45
        ScrollBarLook3.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance47
        Me.VScrollbar5.ScrollBarInfo.ScrollBarLook = ScrollBarLook3
        Me.VScrollbar5.ScrollBarInfo.SetFocusOnClick = True
        Me.VScrollbar5.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.VScrollbar5.Size = New System.Drawing.Size(16, 346)
        Me.VScrollbar5.TabIndex = 21
        Me.VScrollbar5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.VScrollbar5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.VScrollbar5.Visible = False
        '
        'HScrollbar5
        '
        Me.HScrollbar5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollbar5.Location = New System.Drawing.Point(0, 346)
        Me.HScrollbar5.Name = "HScrollbar5"
        Me.HScrollbar5.NonAutoSize = New System.Drawing.Size(80, 18)
        Me.HScrollbar5.ScrollBarInfo.Enabled = True
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook4.Appearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook4.ButtonAppearance = Appearance49
        ScrollBarLook4.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance51
        Me.HScrollbar5.ScrollBarInfo.ScrollBarLook = ScrollBarLook4
        Me.HScrollbar5.ScrollBarInfo.SetFocusOnClick = True
        Me.HScrollbar5.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.HScrollbar5.Size = New System.Drawing.Size(798, 16)
        Me.HScrollbar5.TabIndex = 23
        Me.HScrollbar5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.HScrollbar5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.HScrollbar5.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.btnOK)
        Me.Panel11.Controls.Add(Me.radBGs)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.MinimumSize = New System.Drawing.Size(260, 170)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(0, 0, 0, 16)
        Me.Panel11.Size = New System.Drawing.Size(798, 362)
        Me.Panel11.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(19, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Background Images"
        '
        'btnOK
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Appearance52.BorderColor = System.Drawing.Color.Transparent
        Appearance52.BorderColor2 = System.Drawing.Color.Transparent
        Appearance52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance52.ImageBackground = CType(resources.GetObject("Appearance22.ImageBackground"), System.Drawing.Image)
        Appearance52.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnOK.Appearance = Appearance52
        Me.btnOK.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Appearance53.BorderColor = System.Drawing.Color.Transparent
        Appearance53.BorderColor2 = System.Drawing.Color.Transparent
        Appearance53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance53.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance53.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnOK.HotTrackAppearance = Appearance53
        Me.btnOK.Location = New System.Drawing.Point(24, 163)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnOK.Name = "btnOK"
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Appearance54.BorderColor = System.Drawing.Color.Transparent
        Appearance54.BorderColor2 = System.Drawing.Color.Transparent
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance54.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnOK.PressedAppearance = Appearance54
        Me.btnOK.ShowFocusRect = False
        Me.btnOK.ShowOutline = False
        Me.btnOK.Size = New System.Drawing.Size(90, 28)
        Me.btnOK.TabIndex = 21
        Me.btnOK.Text = "OK"
        Me.btnOK.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnOK.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'radBGs
        '
        Appearance55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance55.TextVAlignAsString = "Middle"
        Me.radBGs.Appearance = Appearance55
        Me.radBGs.BackColor = System.Drawing.Color.Transparent
        Me.radBGs.BackColorInternal = System.Drawing.Color.Transparent
        Me.radBGs.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.radBGs.CheckedIndex = 0
        Me.radBGs.GlyphInfo = New Infragistics.Win.RadioButtonImageGlyphInfo(CType(resources.GetObject("radBGs.GlyphInfo"), System.Drawing.Bitmap), "Custom radio button glyphs")
        ValueListItem1.DataValue = "Flourish"
        ValueListItem1.DisplayText = "Flourish"
        ValueListItem2.DataValue = "TribalFlames"
        ValueListItem2.DisplayText = "Tribal Flames"
        ValueListItem3.DataValue = "Lotus"
        ValueListItem3.DisplayText = "Lotus"
        ValueListItem4.DataValue = "FloralGrunge"
        ValueListItem4.DisplayText = "Floral Grunge"
        Me.radBGs.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.radBGs.ItemSpacingVertical = 6
        Me.radBGs.Location = New System.Drawing.Point(41, 37)
        Me.radBGs.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.radBGs.Name = "radBGs"
        Me.radBGs.Size = New System.Drawing.Size(181, 112)
        Me.radBGs.TabIndex = 3
        Me.radBGs.Text = "Flourish"
        Me.radBGs.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnlStep4
        '
        Me.pnlStep4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStep4.Controls.Add(Me.VScrollBar4)
        Me.pnlStep4.Controls.Add(Me.HScrollBar4)
        Me.pnlStep4.Controls.Add(Me.Panel9)
        Me.pnlStep4.Location = New System.Drawing.Point(2, 72)
        Me.pnlStep4.Name = "pnlStep4"
        Me.pnlStep4.Size = New System.Drawing.Size(798, 362)
        Me.pnlStep4.TabIndex = 22
        Me.pnlStep4.Tag = "4"
        '
        'VScrollBar4
        '
        Me.VScrollBar4.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar4.Location = New System.Drawing.Point(782, 0)
        Me.VScrollBar4.Name = "VScrollBar4"
        Me.VScrollBar4.NonAutoSize = New System.Drawing.Size(18, 400)
        Me.VScrollBar4.ScrollBarInfo.Enabled = True
        Me.VScrollBar4.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook5.Appearance = Appearance56
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook5.ButtonAppearance = Appearance57
        ScrollBarLook5.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance58
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance59
        Me.VScrollBar4.ScrollBarInfo.ScrollBarLook = ScrollBarLook5
        Me.VScrollBar4.ScrollBarInfo.SetFocusOnClick = True
        Me.VScrollBar4.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.VScrollBar4.Size = New System.Drawing.Size(16, 346)
        Me.VScrollBar4.TabIndex = 21
        Me.VScrollBar4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.VScrollBar4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.VScrollBar4.Visible = False
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar4.Location = New System.Drawing.Point(0, 346)
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.NonAutoSize = New System.Drawing.Size(80, 18)
        Me.HScrollBar4.ScrollBarInfo.Enabled = True
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook6.Appearance = Appearance60
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook6.ButtonAppearance = Appearance61
        ScrollBarLook6.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook6.ThumbAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook6.TrackAppearance = Appearance63
        Me.HScrollBar4.ScrollBarInfo.ScrollBarLook = ScrollBarLook6
        Me.HScrollBar4.ScrollBarInfo.SetFocusOnClick = True
        Me.HScrollBar4.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.HScrollBar4.Size = New System.Drawing.Size(798, 16)
        Me.HScrollBar4.TabIndex = 23
        Me.HScrollBar4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.HScrollBar4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.HScrollBar4.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.btnPause)
        Me.Panel9.Controls.Add(Me.btnStop)
        Me.Panel9.Controls.Add(Me.lblPercent)
        Me.Panel9.Controls.Add(Me.lblCurrentFile)
        Me.Panel9.Controls.Add(Me.lblFileCounter)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.MinimumSize = New System.Drawing.Size(550, 200)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(0, 0, 0, 16)
        Me.Panel9.Size = New System.Drawing.Size(798, 362)
        Me.Panel9.TabIndex = 22
        '
        'btnPause
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Appearance64.BorderColor = System.Drawing.Color.Transparent
        Appearance64.BorderColor2 = System.Drawing.Color.Transparent
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance64.ImageBackground = CType(resources.GetObject("Appearance195.ImageBackground"), System.Drawing.Image)
        Appearance64.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnPause.Appearance = Appearance64
        Me.btnPause.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnPause.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance65.BackColor = System.Drawing.Color.Transparent
        Appearance65.BorderColor = System.Drawing.Color.Transparent
        Appearance65.BorderColor2 = System.Drawing.Color.Transparent
        Appearance65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance65.ImageBackground = CType(resources.GetObject("Appearance196.ImageBackground"), System.Drawing.Image)
        Appearance65.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnPause.HotTrackAppearance = Appearance65
        Me.btnPause.Location = New System.Drawing.Point(21, 119)
        Me.btnPause.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnPause.Name = "btnPause"
        Appearance66.BackColor = System.Drawing.Color.Transparent
        Appearance66.BorderColor = System.Drawing.Color.Transparent
        Appearance66.BorderColor2 = System.Drawing.Color.Transparent
        Appearance66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance66.ImageBackground = CType(resources.GetObject("Appearance197.ImageBackground"), System.Drawing.Image)
        Appearance66.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnPause.PressedAppearance = Appearance66
        Me.btnPause.ShowFocusRect = False
        Me.btnPause.ShowOutline = False
        Me.btnPause.Size = New System.Drawing.Size(90, 28)
        Me.btnPause.TabIndex = 22
        Me.btnPause.Text = "PAUSE"
        UltraToolTipInfo4.ToolTipText = "Pause the renaming and organization of files"
        Me.ttm2.SetUltraToolTip(Me.btnPause, UltraToolTipInfo4)
        Me.btnPause.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnPause.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnPause.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnStop
        '
        Appearance67.BackColor = System.Drawing.Color.Transparent
        Appearance67.BorderColor = System.Drawing.Color.Transparent
        Appearance67.BorderColor2 = System.Drawing.Color.Transparent
        Appearance67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance67.ImageBackground = CType(resources.GetObject("Appearance198.ImageBackground"), System.Drawing.Image)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnStop.Appearance = Appearance67
        Me.btnStop.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnStop.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance68.BackColor = System.Drawing.Color.Transparent
        Appearance68.BorderColor = System.Drawing.Color.Transparent
        Appearance68.BorderColor2 = System.Drawing.Color.Transparent
        Appearance68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance68.ImageBackground = CType(resources.GetObject("Appearance205.ImageBackground"), System.Drawing.Image)
        Appearance68.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnStop.HotTrackAppearance = Appearance68
        Me.btnStop.Location = New System.Drawing.Point(116, 119)
        Me.btnStop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnStop.Name = "btnStop"
        Appearance69.BackColor = System.Drawing.Color.Transparent
        Appearance69.BorderColor = System.Drawing.Color.Transparent
        Appearance69.BorderColor2 = System.Drawing.Color.Transparent
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance69.ImageBackground = CType(resources.GetObject("Appearance206.ImageBackground"), System.Drawing.Image)
        Appearance69.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnStop.PressedAppearance = Appearance69
        Me.btnStop.ShowFocusRect = False
        Me.btnStop.ShowOutline = False
        Me.btnStop.Size = New System.Drawing.Size(90, 28)
        Me.btnStop.TabIndex = 21
        Me.btnStop.Text = "STOP"
        UltraToolTipInfo5.ToolTipText = "Stop the renaming and organization of files"
        Me.ttm2.SetUltraToolTip(Me.btnStop, UltraToolTipInfo5)
        Me.btnStop.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnStop.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnStop.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblPercent
        '
        Me.lblPercent.BackColor = System.Drawing.Color.Transparent
        Me.lblPercent.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblPercent.Location = New System.Drawing.Point(3, 19)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPercent.Size = New System.Drawing.Size(90, 30)
        Me.lblPercent.TabIndex = 7
        Me.lblPercent.Text = "100%"
        Me.lblPercent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentFile
        '
        Me.lblCurrentFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrentFile.AutoEllipsis = True
        Me.lblCurrentFile.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblCurrentFile.Location = New System.Drawing.Point(91, 19)
        Me.lblCurrentFile.Name = "lblCurrentFile"
        Me.lblCurrentFile.Size = New System.Drawing.Size(668, 13)
        Me.lblCurrentFile.TabIndex = 8
        Me.lblCurrentFile.Text = "Current File: C:\Users\My Music\Bob Dylan\1 S...."
        '
        'lblFileCounter
        '
        Me.lblFileCounter.AutoSize = True
        Me.lblFileCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblFileCounter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblFileCounter.Location = New System.Drawing.Point(93, 37)
        Me.lblFileCounter.Name = "lblFileCounter"
        Me.lblFileCounter.Size = New System.Drawing.Size(91, 13)
        Me.lblFileCounter.TabIndex = 9
        Me.lblFileCounter.Text = "File 587 of 864"
        Me.lblFileCounter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlStep3
        '
        Me.pnlStep3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStep3.Controls.Add(Me.VScrollBar3)
        Me.pnlStep3.Controls.Add(Me.HScrollBar3)
        Me.pnlStep3.Controls.Add(Me.Panel8)
        Me.pnlStep3.Location = New System.Drawing.Point(2, 72)
        Me.pnlStep3.Name = "pnlStep3"
        Me.pnlStep3.Size = New System.Drawing.Size(798, 362)
        Me.pnlStep3.TabIndex = 21
        Me.pnlStep3.Tag = "3"
        '
        'VScrollBar3
        '
        Me.VScrollBar3.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar3.Location = New System.Drawing.Point(782, 0)
        Me.VScrollBar3.Name = "VScrollBar3"
        Me.VScrollBar3.NonAutoSize = New System.Drawing.Size(18, 400)
        Me.VScrollBar3.ScrollBarInfo.Enabled = True
        Me.VScrollBar3.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook7.Appearance = Appearance70
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook7.ButtonAppearance = Appearance71
        ScrollBarLook7.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook7.ThumbAppearance = Appearance72
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook7.TrackAppearance = Appearance73
        Me.VScrollBar3.ScrollBarInfo.ScrollBarLook = ScrollBarLook7
        Me.VScrollBar3.ScrollBarInfo.SetFocusOnClick = True
        Me.VScrollBar3.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.VScrollBar3.Size = New System.Drawing.Size(16, 346)
        Me.VScrollBar3.TabIndex = 21
        Me.VScrollBar3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.VScrollBar3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.VScrollBar3.Visible = False
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar3.Location = New System.Drawing.Point(0, 346)
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.NonAutoSize = New System.Drawing.Size(80, 18)
        Me.HScrollBar3.ScrollBarInfo.Enabled = True
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook8.Appearance = Appearance74
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook8.ButtonAppearance = Appearance75
        ScrollBarLook8.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook8.ThumbAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook8.TrackAppearance = Appearance77
        Me.HScrollBar3.ScrollBarInfo.ScrollBarLook = ScrollBarLook8
        Me.HScrollBar3.ScrollBarInfo.SetFocusOnClick = True
        Me.HScrollBar3.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.HScrollBar3.Size = New System.Drawing.Size(798, 16)
        Me.HScrollBar3.TabIndex = 23
        Me.HScrollBar3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.HScrollBar3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.HScrollBar3.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblRemoveDirs)
        Me.Panel8.Controls.Add(Me.lblCopyArt)
        Me.Panel8.Controls.Add(Me.lblDirNameFormat)
        Me.Panel8.Controls.Add(Me.lblTargetDirPath)
        Me.Panel8.Controls.Add(Me.lblSortFiles)
        Me.Panel8.Controls.Add(Me.lblNumFiles)
        Me.Panel8.Controls.Add(Me.lblFileFormat)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.MinimumSize = New System.Drawing.Size(550, 218)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(0, 0, 0, 16)
        Me.Panel8.Size = New System.Drawing.Size(798, 362)
        Me.Panel8.TabIndex = 22
        '
        'lblRemoveDirs
        '
        Me.lblRemoveDirs.AutoSize = True
        Me.lblRemoveDirs.BackColor = System.Drawing.Color.Transparent
        Me.lblRemoveDirs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoveDirs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblRemoveDirs.Location = New System.Drawing.Point(238, 193)
        Me.lblRemoveDirs.Name = "lblRemoveDirs"
        Me.lblRemoveDirs.Size = New System.Drawing.Size(30, 13)
        Me.lblRemoveDirs.TabIndex = 20
        Me.lblRemoveDirs.Text = "Yes"
        '
        'lblCopyArt
        '
        Me.lblCopyArt.AutoSize = True
        Me.lblCopyArt.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyArt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyArt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblCopyArt.Location = New System.Drawing.Point(238, 172)
        Me.lblCopyArt.Name = "lblCopyArt"
        Me.lblCopyArt.Size = New System.Drawing.Size(30, 13)
        Me.lblCopyArt.TabIndex = 19
        Me.lblCopyArt.Text = "Yes"
        '
        'lblDirNameFormat
        '
        Me.lblDirNameFormat.AutoSize = True
        Me.lblDirNameFormat.BackColor = System.Drawing.Color.Transparent
        Me.lblDirNameFormat.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirNameFormat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblDirNameFormat.Location = New System.Drawing.Point(238, 151)
        Me.lblDirNameFormat.Name = "lblDirNameFormat"
        Me.lblDirNameFormat.Size = New System.Drawing.Size(114, 13)
        Me.lblDirNameFormat.TabIndex = 18
        Me.lblDirNameFormat.Text = "[artist]\[album]"
        '
        'lblTargetDirPath
        '
        Me.lblTargetDirPath.AutoSize = True
        Me.lblTargetDirPath.BackColor = System.Drawing.Color.Transparent
        Me.lblTargetDirPath.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTargetDirPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblTargetDirPath.Location = New System.Drawing.Point(238, 131)
        Me.lblTargetDirPath.Name = "lblTargetDirPath"
        Me.lblTargetDirPath.Size = New System.Drawing.Size(237, 13)
        Me.lblTargetDirPath.TabIndex = 17
        Me.lblTargetDirPath.Text = "C:\Users\Pat Sample\Music"
        '
        'lblSortFiles
        '
        Me.lblSortFiles.AutoSize = True
        Me.lblSortFiles.BackColor = System.Drawing.Color.Transparent
        Me.lblSortFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSortFiles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblSortFiles.Location = New System.Drawing.Point(238, 110)
        Me.lblSortFiles.Name = "lblSortFiles"
        Me.lblSortFiles.Size = New System.Drawing.Size(30, 13)
        Me.lblSortFiles.TabIndex = 16
        Me.lblSortFiles.Text = "Yes"
        '
        'lblNumFiles
        '
        Me.lblNumFiles.AutoSize = True
        Me.lblNumFiles.BackColor = System.Drawing.Color.Transparent
        Me.lblNumFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumFiles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblNumFiles.Location = New System.Drawing.Point(238, 73)
        Me.lblNumFiles.Name = "lblNumFiles"
        Me.lblNumFiles.Size = New System.Drawing.Size(31, 13)
        Me.lblNumFiles.TabIndex = 15
        Me.lblNumFiles.Text = "864"
        '
        'lblFileFormat
        '
        Me.lblFileFormat.AutoSize = True
        Me.lblFileFormat.BackColor = System.Drawing.Color.Transparent
        Me.lblFileFormat.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileFormat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblFileFormat.Location = New System.Drawing.Point(238, 52)
        Me.lblFileFormat.Name = "lblFileFormat"
        Me.lblFileFormat.Size = New System.Drawing.Size(247, 13)
        Me.lblFileFormat.TabIndex = 14
        Me.lblFileFormat.Text = "[tracknumber] - [artist] - [songtitle]"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(77, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(159, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Delete Empty Directories: "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(49, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(187, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Copy Album Art files in Folder: "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(92, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "New File Name Format: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(86, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Directory Name Format: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(65, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Number of Files to Rename: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(126, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Target Directory: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(76, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Sort Files into Directories: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlStep2
        '
        Me.pnlStep2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStep2.Controls.Add(Me.VScrollBar2)
        Me.pnlStep2.Controls.Add(Me.HScrollBar2)
        Me.pnlStep2.Controls.Add(Me.Panel6)
        Me.pnlStep2.Location = New System.Drawing.Point(2, 72)
        Me.pnlStep2.Name = "pnlStep2"
        Me.pnlStep2.Padding = New System.Windows.Forms.Padding(16, 0, 0, 0)
        Me.pnlStep2.Size = New System.Drawing.Size(798, 362)
        Me.pnlStep2.TabIndex = 20
        Me.pnlStep2.Tag = "2"
        '
        'VScrollBar2
        '
        Me.VScrollBar2.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScrollBar2.Location = New System.Drawing.Point(782, 0)
        Me.VScrollBar2.Name = "VScrollBar2"
        Me.VScrollBar2.NonAutoSize = New System.Drawing.Size(18, 400)
        Me.VScrollBar2.ScrollBarInfo.Enabled = True
        Me.VScrollBar2.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook9.Appearance = Appearance78
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook9.ButtonAppearance = Appearance79
        ScrollBarLook9.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook9.ThumbAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook9.TrackAppearance = Appearance81
        Me.VScrollBar2.ScrollBarInfo.ScrollBarLook = ScrollBarLook9
        Me.VScrollBar2.ScrollBarInfo.SetFocusOnClick = True
        Me.VScrollBar2.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.VScrollBar2.Size = New System.Drawing.Size(16, 346)
        Me.VScrollBar2.TabIndex = 21
        Me.VScrollBar2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.VScrollBar2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.VScrollBar2.Visible = False
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar2.Location = New System.Drawing.Point(16, 346)
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.NonAutoSize = New System.Drawing.Size(80, 18)
        Me.HScrollBar2.ScrollBarInfo.Enabled = True
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook10.Appearance = Appearance82
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook10.ButtonAppearance = Appearance83
        ScrollBarLook10.ScrollBarArrowStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarArrowStyle.ThemedColor
        Appearance84.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook10.ThumbAppearance = Appearance84
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook10.TrackAppearance = Appearance85
        Me.HScrollBar2.ScrollBarInfo.ScrollBarLook = ScrollBarLook10
        Me.HScrollBar2.ScrollBarInfo.SetFocusOnClick = True
        Me.HScrollBar2.ScrollBarInfo.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.HScrollBar2.Size = New System.Drawing.Size(782, 16)
        Me.HScrollBar2.TabIndex = 23
        Me.HScrollBar2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.HScrollBar2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.HScrollBar2.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.grdFiles)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(16, 0)
        Me.Panel6.MinimumSize = New System.Drawing.Size(692, 283)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(0, 0, 0, 16)
        Me.Panel6.Size = New System.Drawing.Size(782, 362)
        Me.Panel6.TabIndex = 22
        '
        'grdFiles
        '
        Me.grdFiles.DataSource = Me.dsFiles
        Appearance86.BackColor = System.Drawing.Color.Transparent
        Appearance86.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.grdFiles.DisplayLayout.Appearance = Appearance86
        UltraGridBand1.ColHeaderLines = 2
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance87.TextHAlignAsString = "Center"
        UltraGridColumn1.CellAppearance = Appearance87
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance88.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Appearance88.ImageHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn1.Header.Appearance = Appearance88
        UltraGridColumn1.Header.Caption = ""
        UltraGridColumn1.Header.Fixed = True
        UltraGridColumn1.Header.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.MaxWidth = 36
        UltraGridColumn1.MinWidth = 36
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(159, Byte), Integer))
        Appearance89.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance89
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance90.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Appearance90.ImageHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn2.Header.Appearance = Appearance90
        UltraGridColumn2.Header.Caption = ""
        UltraGridColumn2.Header.Fixed = True
        UltraGridColumn2.Header.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.MaxWidth = 36
        UltraGridColumn2.MinWidth = 36
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn3.Header.Caption = "Song"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn4.Header.Caption = "Current File Name"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn5.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn5.Header.Caption = "New File Name"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn6.Header.Caption = "New Directory Location"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        UltraGridColumn7.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        UltraGridColumn8.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        UltraGridColumn9.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn10.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance91.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance91
        Appearance92.TextHAlignAsString = "Right"
        UltraGridColumn10.Header.Appearance = Appearance92
        UltraGridColumn10.Header.Caption = "Track #"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn11.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn11.Header.Caption = "Bit Rate"
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        UltraGridColumn12.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn14.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        UltraGridColumn14.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.grdFiles.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdFiles.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.BorderStyleCaption = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance93.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance93.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance93.BorderColor = System.Drawing.SystemColors.Window
        Me.grdFiles.DisplayLayout.GroupByBox.Appearance = Appearance93
        Appearance94.ForeColor = System.Drawing.SystemColors.GrayText
        Me.grdFiles.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance94
        Me.grdFiles.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance95.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance95.BackColor2 = System.Drawing.SystemColors.Control
        Appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance95.ForeColor = System.Drawing.SystemColors.GrayText
        Me.grdFiles.DisplayLayout.GroupByBox.PromptAppearance = Appearance95
        Me.grdFiles.DisplayLayout.MaxColScrollRegions = 1
        Me.grdFiles.DisplayLayout.MaxRowScrollRegions = 1
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        Appearance96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdFiles.DisplayLayout.Override.ActiveCellAppearance = Appearance96
        Appearance97.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance97.FontData.BoldAsString = "True"
        Appearance97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.grdFiles.DisplayLayout.Override.ActiveRowAppearance = Appearance97
        Me.grdFiles.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdFiles.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.grdFiles.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.grdFiles.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.grdFiles.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdFiles.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.Override.BorderStyleRowSelector = Infragistics.Win.UIElementBorderStyle.None
        Me.grdFiles.DisplayLayout.Override.BorderStyleSpecialRowSeparator = Infragistics.Win.UIElementBorderStyle.None
        Appearance98.BackColor = System.Drawing.SystemColors.Window
        Me.grdFiles.DisplayLayout.Override.CardAreaAppearance = Appearance98
        Appearance99.BackColor = System.Drawing.Color.Transparent
        Appearance99.BorderColor = System.Drawing.Color.Transparent
        Appearance99.BorderColor2 = System.Drawing.Color.Transparent
        Appearance99.BorderColor3DBase = System.Drawing.Color.Transparent
        Appearance99.Image = CType(resources.GetObject("Appearance129.Image"), Object)
        Appearance99.ImageHAlign = Infragistics.Win.HAlign.Right
        Appearance99.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.grdFiles.DisplayLayout.Override.CellAppearance = Appearance99
        Me.grdFiles.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.grdFiles.DisplayLayout.Override.CellPadding = 2
        Me.grdFiles.DisplayLayout.Override.ColumnHeaderTextOrientation = New Infragistics.Win.TextOrientationInfo(0, Infragistics.Win.TextFlowDirection.Horizontal)
        Me.grdFiles.DisplayLayout.Override.ColumnSizingArea = Infragistics.Win.UltraWinGrid.ColumnSizingArea.EntireColumn
        Appearance100.BackColor = System.Drawing.SystemColors.Control
        Appearance100.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance100.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance100.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance100.BorderColor = System.Drawing.SystemColors.Window
        Me.grdFiles.DisplayLayout.Override.GroupByRowAppearance = Appearance100
        Appearance101.BackColor = System.Drawing.Color.Transparent
        Appearance101.BackColor2 = System.Drawing.Color.Transparent
        Appearance101.BorderColor = System.Drawing.Color.Transparent
        Appearance101.BorderColor2 = System.Drawing.Color.Transparent
        Appearance101.BorderColor3DBase = System.Drawing.Color.Transparent
        Appearance101.FontData.BoldAsString = "False"
        Appearance101.FontData.SizeInPoints = 7.75!
        Appearance101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(49, Byte), Integer))
        Appearance101.TextHAlignAsString = "Left"
        Me.grdFiles.DisplayLayout.Override.HeaderAppearance = Appearance101
        Me.grdFiles.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance102.BackColor = System.Drawing.Color.Transparent
        Me.grdFiles.DisplayLayout.Override.HotTrackHeaderAppearance = Appearance102
        Appearance103.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(227, Byte), Integer))
        Appearance103.FontData.BoldAsString = "True"
        Appearance103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.grdFiles.DisplayLayout.Override.HotTrackRowAppearance = Appearance103
        Me.grdFiles.DisplayLayout.Override.MinRowHeight = 22
        Appearance104.BackColor = System.Drawing.Color.Transparent
        Appearance104.BackColor2 = System.Drawing.Color.Transparent
        Appearance104.FontData.BoldAsString = "True"
        Appearance104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.grdFiles.DisplayLayout.Override.RowAppearance = Appearance104
        Appearance105.BackColor = System.Drawing.Color.Transparent
        Me.grdFiles.DisplayLayout.Override.RowSelectorHeaderAppearance = Appearance105
        Me.grdFiles.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance106.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance106.FontData.BoldAsString = "True"
        Appearance106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.grdFiles.DisplayLayout.Override.SelectedRowAppearance = Appearance106
        Appearance107.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grdFiles.DisplayLayout.Override.TemplateAddRowAppearance = Appearance107
        Me.grdFiles.DisplayLayout.RowConnectorColor = System.Drawing.Color.Transparent
        Me.grdFiles.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Appearance108.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook11.Appearance = Appearance108
        Appearance109.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook11.ButtonAppearance = Appearance109
        Appearance110.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(31, Byte), Integer))
        ScrollBarLook11.ThumbAppearance = Appearance110
        Appearance111.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(209, Byte), Integer))
        ScrollBarLook11.TrackAppearance = Appearance111
        ScrollBarLook11.ViewStyle = Infragistics.Win.UltraWinScrollBar.ScrollBarViewStyle.WindowsVista
        Me.grdFiles.DisplayLayout.ScrollBarLook = ScrollBarLook11
        Me.grdFiles.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdFiles.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdFiles.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdFiles.Location = New System.Drawing.Point(0, 0)
        Me.grdFiles.Name = "grdFiles"
        Me.grdFiles.Size = New System.Drawing.Size(638, 346)
        Me.grdFiles.TabIndex = 8
        Me.grdFiles.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdFiles.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'dsFiles
        '
        UltraDataColumn1.DataType = GetType(Boolean)
        Me.dsFiles.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4, UltraDataColumn5, UltraDataColumn6, UltraDataColumn7, UltraDataColumn8, UltraDataColumn9, UltraDataColumn10, UltraDataColumn11, UltraDataColumn12, UltraDataColumn13, UltraDataColumn14})
        Me.dsFiles.UseBindingSource = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblTrialAdd)
        Me.Panel5.Controls.Add(Me.btnUpdate)
        Me.Panel5.Controls.Add(Me.btnClearList)
        Me.Panel5.Controls.Add(Me.btnSelectAll)
        Me.Panel5.Controls.Add(Me.btnAddFolder)
        Me.Panel5.Controls.Add(Me.btnAddFiles)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(638, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(144, 346)
        Me.Panel5.TabIndex = 0
        '
        'lblTrialAdd
        '
        Me.lblTrialAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTrialAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblTrialAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrialAdd.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTrialAdd.Location = New System.Drawing.Point(15, 110)
        Me.lblTrialAdd.Name = "lblTrialAdd"
        Me.lblTrialAdd.Size = New System.Drawing.Size(113, 95)
        Me.lblTrialAdd.TabIndex = 20
        Me.lblTrialAdd.Text = "Note: In trial mode only 25 files can be converted at a time."
        Me.lblTrialAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance112.BackColor = System.Drawing.Color.Transparent
        Appearance112.BorderColor = System.Drawing.Color.Transparent
        Appearance112.BorderColor2 = System.Drawing.Color.Transparent
        Appearance112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance112.ImageBackground = CType(resources.GetObject("Appearance145.ImageBackground"), System.Drawing.Image)
        Appearance112.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnUpdate.Appearance = Appearance112
        Me.btnUpdate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance113.BackColor = System.Drawing.Color.Transparent
        Appearance113.BorderColor = System.Drawing.Color.Transparent
        Appearance113.BorderColor2 = System.Drawing.Color.Transparent
        Appearance113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance113.ImageBackground = CType(resources.GetObject("Appearance146.ImageBackground"), System.Drawing.Image)
        Appearance113.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnUpdate.HotTrackAppearance = Appearance113
        Me.btnUpdate.Location = New System.Drawing.Point(40, 247)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnUpdate.Name = "btnUpdate"
        Appearance114.BackColor = System.Drawing.Color.Transparent
        Appearance114.BorderColor = System.Drawing.Color.Transparent
        Appearance114.BorderColor2 = System.Drawing.Color.Transparent
        Appearance114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance114.ImageBackground = CType(resources.GetObject("Appearance147.ImageBackground"), System.Drawing.Image)
        Appearance114.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnUpdate.PressedAppearance = Appearance114
        Me.btnUpdate.ShowFocusRect = False
        Me.btnUpdate.ShowOutline = False
        Me.btnUpdate.Size = New System.Drawing.Size(90, 28)
        Me.btnUpdate.TabIndex = 25
        Me.btnUpdate.Text = "UPDATE"
        UltraToolTipInfo6.ToolTipText = "Commit the changes to the ID3 tag information in the files"
        Me.ttm2.SetUltraToolTip(Me.btnUpdate, UltraToolTipInfo6)
        Me.btnUpdate.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnUpdate.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnUpdate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnUpdate.Visible = False
        '
        'btnClearList
        '
        Me.btnClearList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance115.BackColor = System.Drawing.Color.Transparent
        Appearance115.BorderColor = System.Drawing.Color.Transparent
        Appearance115.BorderColor2 = System.Drawing.Color.Transparent
        Appearance115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance115.ImageBackground = CType(resources.GetObject("Appearance142.ImageBackground"), System.Drawing.Image)
        Appearance115.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnClearList.Appearance = Appearance115
        Me.btnClearList.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnClearList.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance116.BackColor = System.Drawing.Color.Transparent
        Appearance116.BorderColor = System.Drawing.Color.Transparent
        Appearance116.BorderColor2 = System.Drawing.Color.Transparent
        Appearance116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance116.ImageBackground = CType(resources.GetObject("Appearance143.ImageBackground"), System.Drawing.Image)
        Appearance116.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnClearList.HotTrackAppearance = Appearance116
        Me.btnClearList.Location = New System.Drawing.Point(40, 310)
        Me.btnClearList.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnClearList.Name = "btnClearList"
        Appearance117.BackColor = System.Drawing.Color.Transparent
        Appearance117.BorderColor = System.Drawing.Color.Transparent
        Appearance117.BorderColor2 = System.Drawing.Color.Transparent
        Appearance117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance117.ImageBackground = CType(resources.GetObject("Appearance144.ImageBackground"), System.Drawing.Image)
        Appearance117.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnClearList.PressedAppearance = Appearance117
        Me.btnClearList.ShowFocusRect = False
        Me.btnClearList.ShowOutline = False
        Me.btnClearList.Size = New System.Drawing.Size(90, 28)
        Me.btnClearList.TabIndex = 24
        Me.btnClearList.Text = "CLEAR LIST"
        UltraToolTipInfo7.ToolTipText = "Remove the file names from the list"
        Me.ttm2.SetUltraToolTip(Me.btnClearList, UltraToolTipInfo7)
        Me.btnClearList.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnClearList.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnClearList.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance118.BackColor = System.Drawing.Color.Transparent
        Appearance118.BorderColor = System.Drawing.Color.Transparent
        Appearance118.BorderColor2 = System.Drawing.Color.Transparent
        Appearance118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance118.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance118.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnSelectAll.Appearance = Appearance118
        Me.btnSelectAll.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnSelectAll.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance119.BackColor = System.Drawing.Color.Transparent
        Appearance119.BorderColor = System.Drawing.Color.Transparent
        Appearance119.BorderColor2 = System.Drawing.Color.Transparent
        Appearance119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance119.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance119.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnSelectAll.HotTrackAppearance = Appearance119
        Me.btnSelectAll.Location = New System.Drawing.Point(40, 279)
        Me.btnSelectAll.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnSelectAll.Name = "btnSelectAll"
        Appearance120.BackColor = System.Drawing.Color.Transparent
        Appearance120.BorderColor = System.Drawing.Color.Transparent
        Appearance120.BorderColor2 = System.Drawing.Color.Transparent
        Appearance120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance120.ImageBackground = CType(resources.GetObject("Appearance49.ImageBackground"), System.Drawing.Image)
        Appearance120.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnSelectAll.PressedAppearance = Appearance120
        Me.btnSelectAll.ShowFocusRect = False
        Me.btnSelectAll.ShowOutline = False
        Me.btnSelectAll.Size = New System.Drawing.Size(90, 28)
        Me.btnSelectAll.TabIndex = 23
        Me.btnSelectAll.Text = "SELECT ALL"
        UltraToolTipInfo8.ToolTipText = "Check all file names in the list"
        Me.ttm2.SetUltraToolTip(Me.btnSelectAll, UltraToolTipInfo8)
        Me.btnSelectAll.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnSelectAll.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnSelectAll.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAddFolder
        '
        Me.btnAddFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance121.BackColor = System.Drawing.Color.Transparent
        Appearance121.BorderColor = System.Drawing.Color.Transparent
        Appearance121.BorderColor2 = System.Drawing.Color.Transparent
        Appearance121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance121.ImageBackground = CType(resources.GetObject("Appearance148.ImageBackground"), System.Drawing.Image)
        Appearance121.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFolder.Appearance = Appearance121
        Me.btnAddFolder.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnAddFolder.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance122.BackColor = System.Drawing.Color.Transparent
        Appearance122.BorderColor = System.Drawing.Color.Transparent
        Appearance122.BorderColor2 = System.Drawing.Color.Transparent
        Appearance122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance122.ImageBackground = CType(resources.GetObject("Appearance149.ImageBackground"), System.Drawing.Image)
        Appearance122.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFolder.HotTrackAppearance = Appearance122
        Me.btnAddFolder.Location = New System.Drawing.Point(40, 70)
        Me.btnAddFolder.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnAddFolder.Name = "btnAddFolder"
        Appearance123.BackColor = System.Drawing.Color.Transparent
        Appearance123.BorderColor = System.Drawing.Color.Transparent
        Appearance123.BorderColor2 = System.Drawing.Color.Transparent
        Appearance123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance123.ImageBackground = CType(resources.GetObject("Appearance150.ImageBackground"), System.Drawing.Image)
        Appearance123.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFolder.PressedAppearance = Appearance123
        Me.btnAddFolder.ShowFocusRect = False
        Me.btnAddFolder.ShowOutline = False
        Me.btnAddFolder.Size = New System.Drawing.Size(90, 28)
        Me.btnAddFolder.TabIndex = 22
        Me.btnAddFolder.Text = "ADD FOLDER"
        UltraToolTipInfo9.ToolTipText = "Add files and sub-files within a folder"
        Me.ttm2.SetUltraToolTip(Me.btnAddFolder, UltraToolTipInfo9)
        Me.btnAddFolder.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddFolder.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddFolder.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAddFiles
        '
        Me.btnAddFiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance124.BackColor = System.Drawing.Color.Transparent
        Appearance124.BorderColor = System.Drawing.Color.Transparent
        Appearance124.BorderColor2 = System.Drawing.Color.Transparent
        Appearance124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance124.ImageBackground = CType(resources.GetObject("Appearance151.ImageBackground"), System.Drawing.Image)
        Appearance124.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFiles.Appearance = Appearance124
        Me.btnAddFiles.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.btnAddFiles.Font = New System.Drawing.Font("Verdana", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance125.BackColor = System.Drawing.Color.Transparent
        Appearance125.BorderColor = System.Drawing.Color.Transparent
        Appearance125.BorderColor2 = System.Drawing.Color.Transparent
        Appearance125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance125.ImageBackground = CType(resources.GetObject("Appearance152.ImageBackground"), System.Drawing.Image)
        Appearance125.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFiles.HotTrackAppearance = Appearance125
        Me.btnAddFiles.Location = New System.Drawing.Point(40, 39)
        Me.btnAddFiles.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btnAddFiles.Name = "btnAddFiles"
        Appearance126.BackColor = System.Drawing.Color.Transparent
        Appearance126.BorderColor = System.Drawing.Color.Transparent
        Appearance126.BorderColor2 = System.Drawing.Color.Transparent
        Appearance126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(74, Byte), Integer))
        Appearance126.ImageBackground = CType(resources.GetObject("Appearance153.ImageBackground"), System.Drawing.Image)
        Appearance126.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.btnAddFiles.PressedAppearance = Appearance126
        Me.btnAddFiles.ShowFocusRect = False
        Me.btnAddFiles.ShowOutline = False
        Me.btnAddFiles.Size = New System.Drawing.Size(90, 28)
        Me.btnAddFiles.TabIndex = 21
        Me.btnAddFiles.Text = "ADD FILES"
        UltraToolTipInfo10.ToolTipText = "Add files to the list"
        Me.ttm2.SetUltraToolTip(Me.btnAddFiles, UltraToolTipInfo10)
        Me.btnAddFiles.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddFiles.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddFiles.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ttm1
        '
        Appearance127.BackColor = System.Drawing.Color.White
        Appearance127.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Appearance127.FontData.BoldAsString = "True"
        Appearance127.FontData.Name = "Verdana"
        Appearance127.FontData.SizeInPoints = 8.25!
        Appearance127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.ttm1.Appearance = Appearance127
        Me.ttm1.ContainingControl = Me
        Me.ttm1.DisplayStyle = Infragistics.Win.ToolTipDisplayStyle.[Default]
        Me.ttm1.InitialDelay = 300000
        Me.ttm1.ToolTipImage = Infragistics.Win.ToolTipImage.Info
        Appearance128.BackColor = System.Drawing.Color.White
        Appearance128.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(185, Byte), Integer))
        Appearance128.FontData.BoldAsString = "True"
        Appearance128.FontData.Name = "Verdana"
        Appearance128.FontData.SizeInPoints = 8.25!
        Appearance128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ttm1.ToolTipTitleAppearance = Appearance128
        '
        '_frmMain_Toolbars_Dock_Area_Left
        '
        Me._frmMain_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.White
        Me._frmMain_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._frmMain_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 0)
        Me._frmMain_Toolbars_Dock_Area_Left.Name = "_frmMain_Toolbars_Dock_Area_Left"
        Me._frmMain_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 671)
        Me._frmMain_Toolbars_Dock_Area_Left.ToolbarsManager = Me.tbm1
        '
        'tbm1
        '
        Appearance129.BackColor = System.Drawing.Color.White
        Appearance129.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Appearance129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.tbm1.Appearance = Appearance129
        Me.tbm1.DesignerFlags = 0
        Me.tbm1.DockWithinContainer = Me
        Me.tbm1.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Appearance130.BackColor = System.Drawing.Color.White
        Appearance130.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Appearance130.FontData.Name = "Verdana"
        Appearance130.FontData.SizeInPoints = 8.25!
        Appearance130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.tbm1.MenuSettings.Appearance = Appearance130
        Appearance131.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(45, Byte), Integer))
        Appearance131.ForeColor = System.Drawing.Color.White
        Me.tbm1.MenuSettings.HotTrackAppearance = Appearance131
        Me.tbm1.MenuSettings.IsSideStripVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance132.BackColor = System.Drawing.Color.White
        Appearance132.BackColor2 = System.Drawing.Color.White
        Me.tbm1.MenuSettings.SideStripAppearance = Appearance132
        Me.tbm1.ShowFullMenusDelay = 500
        Me.tbm1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2000
        PopupMenuTool1.SharedPropsInternal.Caption = "FileNameMenu"
        PopupMenuTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7})
        ButtonTool8.SharedPropsInternal.Caption = "Album"
        ButtonTool9.SharedPropsInternal.Caption = "Song Title"
        ButtonTool10.SharedPropsInternal.Caption = "Track Number"
        ButtonTool11.SharedPropsInternal.Caption = "Artist"
        ButtonTool12.SharedPropsInternal.Caption = "Bit Rate"
        ButtonTool13.SharedPropsInternal.Caption = "Genre"
        PopupMenuTool2.SharedPropsInternal.Caption = "FolderNameMenu"
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17})
        ButtonTool18.SharedPropsInternal.Caption = "Year"
        Me.tbm1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, PopupMenuTool2, ButtonTool18})
        Me.tbm1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.tbm1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        '_frmMain_Toolbars_Dock_Area_Right
        '
        Me._frmMain_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.White
        Me._frmMain_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._frmMain_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(873, 0)
        Me._frmMain_Toolbars_Dock_Area_Right.Name = "_frmMain_Toolbars_Dock_Area_Right"
        Me._frmMain_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 671)
        Me._frmMain_Toolbars_Dock_Area_Right.ToolbarsManager = Me.tbm1
        '
        '_frmMain_Toolbars_Dock_Area_Top
        '
        Me._frmMain_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.White
        Me._frmMain_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._frmMain_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmMain_Toolbars_Dock_Area_Top.Name = "_frmMain_Toolbars_Dock_Area_Top"
        Me._frmMain_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(873, 0)
        Me._frmMain_Toolbars_Dock_Area_Top.ToolbarsManager = Me.tbm1
        '
        '_frmMain_Toolbars_Dock_Area_Bottom
        '
        Me._frmMain_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.White
        Me._frmMain_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._frmMain_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 671)
        Me._frmMain_Toolbars_Dock_Area_Bottom.Name = "_frmMain_Toolbars_Dock_Area_Bottom"
        Me._frmMain_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(873, 0)
        Me._frmMain_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.tbm1
        '
        'ttm2
        '
        Appearance133.BackColor = System.Drawing.Color.White
        Appearance133.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Appearance133.FontData.BoldAsString = "True"
        Appearance133.FontData.Name = "Verdana"
        Appearance133.FontData.SizeInPoints = 8.25!
        Appearance133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.ttm2.Appearance = Appearance133
        Me.ttm2.ContainingControl = Me
        Me.ttm2.DisplayStyle = Infragistics.Win.ToolTipDisplayStyle.[Default]
        Me.ttm2.InitialDelay = 1000
        Me.ttm2.ToolTipImage = Infragistics.Win.ToolTipImage.Info
        Appearance134.BackColor = System.Drawing.Color.White
        Appearance134.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(185, Byte), Integer))
        Appearance134.FontData.BoldAsString = "True"
        Appearance134.FontData.Name = "Verdana"
        Appearance134.FontData.SizeInPoints = 8.25!
        Appearance134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ttm2.ToolTipTitleAppearance = Appearance134
        '
        'ofd1
        '
        Me.ofd1.Filter = "Music Files (*.mp3,*.wma,*.m4a,*.ogg,*.flac)|*.mp3;*.wma;*.m4a;*.flac;*.ogg"
        Me.ofd1.Multiselect = True
        Me.ofd1.Title = "Select music files to add..."
        '
        'fbd1
        '
        Me.fbd1.Description = "Select a folder to add..."
        Me.fbd1.ShowNewFolderButton = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(873, 671)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Bottom)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Audiobot"
        Me.pnlStep1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.chkSortFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddFileFormat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.txtTargetDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddDirFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeleteDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMovePics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScrollBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScrollBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlSettings.ResumeLayout(False)
        CType(Me.VScrollbar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScrollbar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.radBGs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStep4.ResumeLayout(False)
        CType(Me.VScrollBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScrollBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.pnlStep3.ResumeLayout(False)
        CType(Me.VScrollBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScrollBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.pnlStep2.ResumeLayout(False)
        CType(Me.VScrollBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScrollBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.grdFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.tbm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
