Imports FormMain

''' <summary>
''' HGM4020T as the program joins it: the main window creates it by its model name, its tree opens
''' its own pages, a page keeps its values in its block, and .hgm files keep the thirteen blocks.
''' </summary>
Public Class Hgm4020tTests
    ''' <summary>The main window with model HGM4020T chosen in its Model menu.</summary>
    Private Shared Function OpenMain() As Frm_MDI
        Dim Main As New Frm_MDI
        Main.Show()
        Main.HGM4020TMenu.PerformClick()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>
    ''' Walks the tree depth first, putting each node's Name before its children's. Two trees
    ''' therefore compare equal only when their names come in the same order at the same nesting.
    ''' </summary>
    Private Shared Function Keys(ByVal Nodes As TreeNodeCollection) As List(Of String)
        Dim Result As New List(Of String)
        For Each Node As TreeNode In Nodes
            Result.Add(Node.Name)
            Result.AddRange(Keys(Node.Nodes))
        Next
        Return Result
    End Function

    ''' <summary>Selects the tree node Key, as a click does.</summary>
    Private Shared Sub SelectNode(ByVal Main As Frm_MDI, ByVal Key As String)
        ' Find with True searches every level by Name, and (0) throws if no node has that name.
        ' DoEvents lets the selection handler open the page.
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The order is fixed, because the round-trip test derives each word's value from the block's
    ''' position here. For example, BigConfig_1400 is at position 4.
    ''' </summary>
    Private Shared Function Blocks() As HFC6100LT.BigConfig()
        Return {HGM4020T.Define_4020T.BigConfig_1000, HGM4020T.Define_4020T.BigConfig_1100, HGM4020T.Define_4020T.BigConfig_1200,
                HGM4020T.Define_4020T.BigConfig_1300, HGM4020T.Define_4020T.BigConfig_1400, HGM4020T.Define_4020T.BigConfig_1500,
                HGM4020T.Define_4020T.BigConfig_1600, HGM4020T.Define_4020T.BigConfig_1800, HGM4020T.Define_4020T.BigConfig_1900,
                HGM4020T.Define_4020T.BigConfig_2000, HGM4020T.Define_4020T.BigConfig_2100, HGM4020T.Define_4020T.BigConfig_2200,
                HGM4020T.Define_4020T.BigConfig_2300}
    End Function

    ''' <summary>
    ''' Rewrites the text of the first Version element anywhere in the file, so a saved file reads
    ''' as written by the given version. It throws if the file has no such element.
    ''' </summary>
    Private Shared Sub SetFileVersion(ByVal FileName As String, ByVal Version As String)
        Dim Doc As New Xml.XmlDocument()
        Doc.Load(FileName)
        Doc.SelectSingleNode("//Version").InnerText = Version
        Doc.Save(FileName)
    End Sub

    <Fact>
    Public Sub TreesOfTheThreeLanguagesHaveTheSameKeysAndEachOpensItsOwnPage()
        Using Main As Frm_MDI = OpenMain()
            ' Choosing the model menu made the main window create this part's controller.
            Assert.IsType(Of HGM4020T.HGM4020T)(CurrentContr)
            Main.EnglishMenu.PerformClick()
            Assert.Equal("Module", Main.TreeView1.Nodes(0).Text)
            ' Node texts change with the language, but the Name keys must not. All three trees are
            ' compared against the English key list.
            Dim English As List(Of String) = Keys(Main.TreeView1.Nodes)
            Main.TaiwanMenu.PerformClick()
            Assert.Equal("模塊配置", Main.TreeView1.Nodes(0).Text)
            Assert.Equal(English, Keys(Main.TreeView1.Nodes))
            Main.ChineseMenu.PerformClick()
            Assert.Equal("模块配置", Main.TreeView1.Nodes(0).Text)
            Assert.Equal(English, Keys(Main.TreeView1.Nodes))
            ' Every key must open a visible page. A key with no page would fail here with its own
            ' name as the message.
            For Each Key As String In English
                SelectNode(Main, Key)
                Assert.True(NorleNix.Common.fr IsNot Nothing AndAlso NorleNix.Common.fr.Visible, Key)
                ' This part's own page, never a page of the same name in HFC6100LT.
                Assert.Same(GetType(HGM4020T.HGM4020T).Assembly, NorleNix.Common.fr.GetType().Assembly)
            Next
            ' This key opens the volt and current calibration page.
            SelectNode(Main, "DataAdjust")
            Assert.IsType(Of HGM4020T.Frm_Calibrate_VoltCurrent_4020T)(NorleNix.Common.fr)
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ValueChangedOnAPageReachesItsBlockAndIsShownAgain()
        Using Main As Frm_MDI = OpenMain()
            SelectNode(Main, "Mains")
            ' Adding 7 makes the value differ from the stored one, so a missed write-back cannot
            ' pass.
            Dim Changed As Integer = HGM4020T.Define_4020T.BigConfig_1000.ConfigList(1).IndataValue + 7
            CType(NorleNix.Common.fr, HGM4020T.Frm_Mains_4020T).EditConfig_1.CValue = Changed
            ' Leaving the page writes its controls into BigConfig_1000. Reopening it shows the
            ' stored value again.
            SelectNode(Main, "Timer")
            Assert.Equal(Changed, CInt(HGM4020T.Define_4020T.BigConfig_1000.ConfigList(1).IndataValue))
            SelectNode(Main, "Mains")
            Assert.Equal(Changed, CInt(CType(NorleNix.Common.fr, HGM4020T.Frm_Mains_4020T).EditConfig_1.CValue))
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StoredIndexOutsideAComboShowsBlankAndIsKept()
        Using Main As Frm_MDI = OpenMain()
            Dim Load As HFC6100LT.BigConfig = HGM4020T.Define_4020T.BigConfig_1400
            Dim Start As HFC6100LT.BigConfig = HGM4020T.Define_4020T.BigConfig_2200
            ' The values 50 lie outside both combos' lists. Words 10 and 20 give the controls
            ' after each combo a value to check.
            Load.ConfigList(3).IndataValue = 50 : Load.ConfigList(10).IndataValue = 33
            Start.ConfigList(7).IndataValue = 50 : Start.ConfigList(20).IndataValue = 12
            ' The controls after the combo are still filled, and no message is shown.
            Assert.Empty(Hgm4020tJobsTests.Answering(Nothing,
                Sub()
                    SelectNode(Main, "Load")
                    Dim Loads = CType(NorleNix.Common.fr, HGM4020T.Frm_Loads_4020T)
                    ' An out-of-range index leaves the combo blank at -1, not at its first entry.
                    Assert.Equal(-1, Loads.ComboBox1.SelectedIndex)
                    ' Filling continues past the blank combo, so the later control still shows 33.
                    Assert.Equal(33, CInt(Loads.EditConfig_9.CValue))
                    SelectNode(Main, "Auto Start2")
                    Dim Detail = CType(NorleNix.Common.fr, HGM4020T.Frm_StartDetail_4020T)
                    Assert.Equal(-1, Detail.ComboBox1.SelectedIndex)
                    Assert.Equal(12, CInt(Detail.EditConfig_4.CValue))
                    ' Leaving the page runs its write-back. The assertion below shows that the
                    ' blank combo did not overwrite the stored 50.
                    SelectNode(Main, "Timer")
                End Sub))
            ' Closing the pages keeps the stored values.
            Assert.Equal({50, 33, 50, 12}, {CInt(Load.ConfigList(3).IndataValue), CInt(Load.ConfigList(10).IndataValue), CInt(Start.ConfigList(7).IndataValue), CInt(Start.ConfigList(20).IndataValue)})
            ' The blocks are shared, so the defaults are restored for other tests.
            Load.InitValue() : Start.InitValue()
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenLoadKeepsAllThirteenBlocksAndOldFilesScaleConfig1400Words8And9()
        Using Main As Frm_MDI = OpenMain()
            ' A page that keeps no block, so the save and load toggles move no values.
            SelectNode(Main, "EventLog")
            Dim All() As HFC6100LT.BigConfig = Blocks()
            For b As Integer = 0 To All.Length - 1
                For i As Integer = 0 To All(b).ConfigList.Count - 1
                    ' b * 1000 + i + 1 gives every word a distinct, nonzero value. For example,
                    ' BigConfig_1400 word 8 holds 4 * 1000 + 8 + 1 = 4009.
                    All(b).ConfigList(i).IndataValue = b * 1000 + i + 1
                Next
            Next
            Dim FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), "hgm4020t_roundtrip.hgm")
            Assert.True(CurrentContr.SaveFile(FileName))
            ' The version FormMain.exe writes as Application.ProductVersion.
            SetFileVersion(FileName, GetType(Frm_MDI).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)(0).InformationalVersion)
            ' Resetting every block first means the load alone must bring the values back.
            For Each Block As HFC6100LT.BigConfig In All
                Block.InitValue()
            Next
            Assert.True(CurrentContr.LoadFile(FileName))
            For b As Integer = 0 To All.Length - 1
                For i As Integer = 0 To All(b).ConfigList.Count - 1
                    Assert.Equal(b * 1000 + i + 1, CInt(All(b).ConfigList(i).IndataValue))
                Next
            Next
            ' A file of an old version held words 8 and 9 of Config_1400 in tenfold coarser units.
            SetFileVersion(FileName, "1.0.0.3")
            Assert.True(CurrentContr.LoadFile(FileName))
            ' Words 8 and 9 of BigConfig_1400, 4009 and 4010, are scaled by ten to 40090 and
            ' 40100. Word 10 keeps 4011, and BigConfig_1300 keeps 3009, so only those two words
            ' are scaled.
            Assert.Equal((4000 + 9) * 10, CInt(HGM4020T.Define_4020T.BigConfig_1400.ConfigList(8).IndataValue))
            Assert.Equal((4000 + 10) * 10, CInt(HGM4020T.Define_4020T.BigConfig_1400.ConfigList(9).IndataValue))
            Assert.Equal(4000 + 11, CInt(HGM4020T.Define_4020T.BigConfig_1400.ConfigList(10).IndataValue))
            Assert.Equal(3000 + 9, CInt(HGM4020T.Define_4020T.BigConfig_1300.ConfigList(8).IndataValue))
            IO.File.Delete(FileName)
            Main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NamesNotEndingInHgmAndFilesWithoutThePasswordFlagAreRefused()
        Using Main As Frm_MDI = OpenMain()
            SelectNode(Main, "EventLog")
            Dim TextFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "hgm4020t_refused.txt")
            IO.File.Delete(TextFile)
            ' A name without the .hgm ending is refused, and no file is created.
            Assert.False(CurrentContr.SaveFile(TextFile))
            Assert.False(IO.File.Exists(TextFile))
            ' A name that is only the extension is refused too.
            Assert.False(CurrentContr.SaveFile(".hgm"))

            Dim FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), "hgm4020t_nopassword.hgm")
            Assert.True(CurrentContr.SaveFile(FileName))
            Dim Doc As New Xml.XmlDocument()
            Doc.Load(FileName)
            ' Removing the password flag and changing N0002 of Config_1000, which maps to
            ' ConfigList(1), shows that a refused load copies nothing into the block.
            Dim Flag As Xml.XmlNode = Doc.SelectSingleNode("//IFWriteContrPassword")
            Flag.ParentNode.RemoveChild(Flag)
            Doc.SelectSingleNode("//Config_1000/N0002").Attributes("Value").Value = "999"
            Doc.Save(FileName)
            Assert.False(CurrentContr.LoadFile(FileName))
            Assert.NotEqual(999, CInt(HGM4020T.Define_4020T.BigConfig_1000.ConfigList(1).IndataValue))
            IO.File.Delete(FileName)
            Main.Close()
        End Using
    End Sub
End Class
