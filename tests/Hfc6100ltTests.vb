Imports FormMain
Imports HFC6100LT.Define_4020T

''' <summary>HFC6100LT as the main window loads it: its tree, its pages and its .hgm files.</summary>
Public Class Hfc6100ltTests
    ''' <summary>The main window with model HFC6100LT chosen from its menu; Done puts the settings back.</summary>
    Friend Shared Function OpenHfc(ByRef Old As String()) As Frm_MDI
        Dim Main As New Frm_MDI
        Main.Show()
        ' The settings are copied before the model menu changes them. Done writes the copy back
        ' and saves it.
        Old = InitValue.Clone()
        Main.HFC6100LTMenu.PerformClick()
        Application.DoEvents()
        Return Main
    End Function

    Friend Shared Sub Done(ByVal Main As Frm_MDI, ByVal Old As String())
        Main.Close()
        Main.Dispose()
        ' Restoring and saving leaves the stored settings as they were before the test, even when
        ' it fails.
        InitValue = Old
        SaveConfig()
    End Sub

    ''' <summary>
    ''' Lists node names depth-first, each parent before its children, by recursing into each child
    ''' collection. Names stay the same when the language changes the node texts.
    ''' </summary>
    Private Function Keys(ByVal Nodes As TreeNodeCollection) As List(Of String)
        Dim L As New List(Of String)
        For Each N As TreeNode In Nodes
            L.Add(N.Name)
            L.AddRange(Keys(N.Nodes))
        Next
        Return L
    End Function

    Friend Shared Sub Open(ByVal Main As Frm_MDI, ByVal Key As String)
        ' Find searches every level, and (0) takes the first match, so an unknown key throws.
        ' DoEvents lets the page switch caused by the selection finish.
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ModelMenuLoadsHfcWithTheSameTreeInEachLanguage()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        Try
            Assert.IsType(Of HFC6100LT.HFC6100LT)(CurrentContr)
            Main.ChineseMenu.PerformClick()
            ' The Chinese tree's keys become the reference that the other two languages must match
            ' in the same order.
            Dim C As List(Of String) = Keys(Main.TreeView1.Nodes)
            Assert.Equal("模块配置", Main.TreeView1.Nodes(0).Text)
            Main.EnglishMenu.PerformClick()
            Assert.Equal("Module", Main.TreeView1.Nodes(0).Text)
            Assert.Equal(C, Keys(Main.TreeView1.Nodes))
            Main.TaiwanMenu.PerformClick()
            Assert.Equal("模塊配置", Main.TreeView1.Nodes(0).Text)
            Assert.Equal(C, Keys(Main.TreeView1.Nodes))
            Assert.Contains("DataAdjust", C)
        Finally
            Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub ValueChangedOnAPageReachesBigConfigAndIsShownAgain()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        Try
            Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = Assert.IsType(Of HFC6100LT.Frm_Input_4020T)(NorleNix.Common.fr)
            Assert.Same(Main, Page.MdiParent)
            Assert.Equal(BigConfig_1000.ConfigList(212).IndataValue, Page.ComboBox1.SelectedIndex)
            Page.ComboBox1.SelectedIndex = 3
            ' Leaving the page stores its controls.
            Open(Main, "GenStatus")
            Assert.Equal(3US, BigConfig_1000.ConfigList(212).IndataValue)
            Open(Main, "Input")
            Assert.Equal(3, CType(NorleNix.Common.fr, HFC6100LT.Frm_Input_4020T).ComboBox1.SelectedIndex)
        Finally
            Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub SaveFileThenLoadFileRestoresValuesAndShowsThem()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        ' A fixed temp name, deleted in Finally whether or not the test passes.
        Dim Name As String = IO.Path.Combine(IO.Path.GetTempPath(), "hfc_roundtrip.hgm")
        Try
            Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = NorleNix.Common.fr
            Page.ComboBox1.SelectedIndex = 7
            BigConfig_1000.ConfigList(0).IndataValue = 1234
            ' The flag is saved in the file along with the words.
            IFWriteContrPassword = True
            Assert.True(CurrentContr.SaveFile(Name))
            ' The values are changed after saving so that the load has a visible effect to check.
            Page.ComboBox1.SelectedIndex = 1
            BigConfig_1000.ConfigList(0).IndataValue = 0
            IFWriteContrPassword = False
            Assert.True(CurrentContr.LoadFile(Name))
            Assert.Equal(1234US, BigConfig_1000.ConfigList(0).IndataValue)
            Assert.Equal(7US, BigConfig_1000.ConfigList(212).IndataValue)
            Assert.True(IFWriteContrPassword)
            ' Loading also refreshes the open page, not only the in-memory words.
            Assert.Equal(7, Page.ComboBox1.SelectedIndex)
        Finally
            IO.File.Delete(Name)
            Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub SaveFileRefusesOtherNamesAndLoadFileRefusesFilesWithoutPasswordFlag()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = OpenHfc(Old)
        Dim Txt As String = IO.Path.Combine(IO.Path.GetTempPath(), "hfc_refused.txt")
        Dim Bad As String = IO.Path.Combine(IO.Path.GetTempPath(), "hfc_bad.hgm")
        Try
            ' A name that is not an .hgm file is refused, and no file is created.
            Assert.False(CurrentContr.SaveFile(Txt))
            Assert.False(IO.File.Exists(Txt))
            Assert.True(CurrentContr.SaveFile(Bad))
            Dim Doc As New Xml.XmlDocument
            Doc.Load(Bad)
            ' The flag element is removed and the first Config_1000 entry is set to 4321. The load
            ' must then fail and leave word 0 without that value.
            Dim Flag As Xml.XmlNode = Doc.SelectSingleNode("//IFWriteContrPassword")
            Flag.ParentNode.RemoveChild(Flag)
            Doc.SelectSingleNode("//Config_1000").FirstChild.Attributes("Value").Value = "4321"
            Doc.Save(Bad)
            Assert.False(CurrentContr.LoadFile(Bad))
            Assert.NotEqual(4321US, BigConfig_1000.ConfigList(0).IndataValue)
        Finally
            IO.File.Delete(Bad)
            Done(Main, Old)
        End Try
    End Sub
End Class
