Partial Public Class Frm_Input_4020T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ComboBox17, ComboBox18 and EditConfig_9 are input 9's type, averaging and value controls,
    ''' bound to slots 236, 237 and 238 in ReadValue and WriteValue.
    ''' </summary>
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel10 and GroupBox10 are declared beside the input 9 controls, but neither ReadValue nor
    ''' WriteValue reads them, so they hold no table slot.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ReadValue uses the stored number directly as this box's SelectedIndex, so slot 236 holds a
    ''' position in the Input_20 item list filled in Load, not the item text. Reordering that list
    ''' would change what every stored type means.
    ''' </summary>
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel9 sits in the input 8 block. Like the labels around it, it takes no part in reading or
    ''' writing slots 233 to 235.
    ''' </summary>
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ComboBox15, ComboBox16 and EditConfig_8 belong to input 8, bound to slots 233, 234 and 235.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ComboBox15 is input 8's type box by the 2n−1 rule (2 × 8 − 1 = 15), and its slot is 212 + 3
    ''' × 7 = 233.
    ''' </summary>
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox16 follows the 2n rule for averaging (2 × 8 = 16), which gives slot 234. Load fills
    ''' it with the InputAv items, so its index counts positions in that list.
    ''' </summary>
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label

    ''' <summary>
    ''' This handler acts only when the form becomes enabled. Disabling the form neither reads nor
    ''' writes the table.
    ''' </summary>
    Private Sub Frm_Input_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Me.Enabled already holds the new state when this event fires, so true here means the
        ' form has just been enabled.
        If Me.Enabled Then
            ' ReadValueFlag chooses the direction. When it is true the controls are reloaded from
            ' the table. When it is false the current control state is pushed into the table
            ' instead.
            If ReadValueFlag Then
                ' ReadValueFlag is also read in the enabled handlers of the module, output and PWM
                ' pages. Setting it once therefore sends every page the same way when those pages
                ' are enabled.
                ReadValue()
            Else
                ' In this direction the eighteen value slots are always overwritten from CValue. A
                ' type or averaging slot is left alone when its combo shows blank.
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always writes the controls back, whatever ReadValueFlag holds.
    ''' </summary>
    Private Sub Frm_Input_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A close that comes right after an enable-time write copies the same control state into
        ' the same slots a second time.
        WriteValue()
    End Sub


    ''' <summary>
    ''' The combo boxes must have their items before ReadValue runs. On an empty ComboBox every
    ''' stored index falls outside its items and shows as blank.
    ''' </summary>
    Private Sub Frm_Input_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The odd-numbered boxes, ComboBox(2n-1), are the type choice for input n. All eighteen
        ' get the same item set, so a stored index means the same entry on every input.
        AddComboItem(Me.ComboBox1, Input_20_C, Input_20_TW, Input_20_E)
        ' Worked example for input 2: ComboBox3 = 2 × 2 − 1, and its slot is 212 + 3 × (2 − 1) =
        ' 215, the slot ReadValue and WriteValue use for it.
        AddComboItem(Me.ComboBox3, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox5, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox7, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox9, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox11, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox13, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox15, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox17, Input_20_C, Input_20_TW, Input_20_E)
        ' ComboBox19 is input 10's type box (2 × 10 − 1 = 19), which gives slot 212 + 3 × 9 = 239.
        AddComboItem(Me.ComboBox19, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox21, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox23, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox25, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox27, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox29, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox31, Input_20_C, Input_20_TW, Input_20_E)
        AddComboItem(Me.ComboBox33, Input_20_C, Input_20_TW, Input_20_E)
        ' ComboBox35 is the last type box, input 18 (2 × 18 − 1 = 35), at slot 263.
        AddComboItem(Me.ComboBox35, Input_20_C, Input_20_TW, Input_20_E)

        ' The even-numbered boxes, ComboBox(2n), are the averaging choice for input n, with their
        ' own shared item set.
        AddComboItem(Me.ComboBox2, InputAv_C, InputAv_TW, InputAv_E)
        ' ComboBox4 is input 2's averaging box (2 × 2), read from and written to slot 216, one
        ' past that input's type slot.
        AddComboItem(Me.ComboBox4, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox6, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox8, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox10, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox12, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox14, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox16, InputAv_C, InputAv_TW, InputAv_E)
        ' ComboBox18 is input 9's averaging box, slot 237, sitting between type slot 236 and value
        ' slot 238.
        AddComboItem(Me.ComboBox18, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox20, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox22, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox24, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox26, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox28, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox30, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox32, InputAv_C, InputAv_TW, InputAv_E)
        AddComboItem(Me.ComboBox34, InputAv_C, InputAv_TW, InputAv_E)
        ' ComboBox36 closes the averaging set at input 18, slot 264. Its value control
        ' EditConfig_18 takes slot 265.
        AddComboItem(Me.ComboBox36, InputAv_C, InputAv_TW, InputAv_E)


        ' The captions are set from the four-string language arrays before the stored values are
        ' loaded into the controls.
        Linguister()
        ' ReadValue runs after Linguister and after every combo has been filled.
        ReadValue()


    End Sub

    ''' <summary>
    ''' Showing or hiding the form runs no code. Only loading, enabling and closing move values
    ''' between the controls and the table.
    ''' </summary>
    Private Sub Frm_Input_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

    End Sub

    ''' <summary>
    ''' Each input n (1 to 18) uses three consecutive table slots, starting at slot 212 + 3*(n-1).
    ''' The first slot holds the type index, the second the averaging index, and the third the
    ''' value. For input 9 that gives slots 236, 237 and 238. For input 18 it gives 263 to 265.
    ''' WriteValue must keep the same mapping.
    ''' </summary>
    Private Sub ReadValue()

        ' This covers slots 212 through 265 in ascending order: type, averaging and then value for
        ' input 1, then the same three for input 2, and so on.
        Try

            ' A stored index that falls outside a combo's item range shows as blank (-1).
            ComboBox1.SelectedIndex = If(BigConfig_1000.ConfigList(212).IndataValue < ComboBox1.Items.Count, BigConfig_1000.ConfigList(212).IndataValue, -1)
            ' Only the upper bound is tested. With three items, a stored 3 gives −1 and the box
            ' shows blank. A stored value below −1 passes the test, and the SelectedIndex setter
            ' throws on it, so the read stops at that control and goes to the Catch.
            ComboBox2.SelectedIndex = If(BigConfig_1000.ConfigList(213).IndataValue < ComboBox2.Items.Count, BigConfig_1000.ConfigList(213).IndataValue, -1)
            ' The value control gets the slot's number with no bounds test here. Any range rule is
            ' left to EditConfig_'s own CValue setter.
            EditConfig_1.CValue = BigConfig_1000.ConfigList(214).IndataValue
            ComboBox3.SelectedIndex = If(BigConfig_1000.ConfigList(215).IndataValue < ComboBox3.Items.Count, BigConfig_1000.ConfigList(215).IndataValue, -1)
            ComboBox4.SelectedIndex = If(BigConfig_1000.ConfigList(216).IndataValue < ComboBox4.Items.Count, BigConfig_1000.ConfigList(216).IndataValue, -1)
            EditConfig_2.CValue = BigConfig_1000.ConfigList(217).IndataValue
            ComboBox5.SelectedIndex = If(BigConfig_1000.ConfigList(218).IndataValue < ComboBox5.Items.Count, BigConfig_1000.ConfigList(218).IndataValue, -1)
            ComboBox6.SelectedIndex = If(BigConfig_1000.ConfigList(219).IndataValue < ComboBox6.Items.Count, BigConfig_1000.ConfigList(219).IndataValue, -1)
            EditConfig_3.CValue = BigConfig_1000.ConfigList(220).IndataValue
            ComboBox7.SelectedIndex = If(BigConfig_1000.ConfigList(221).IndataValue < ComboBox7.Items.Count, BigConfig_1000.ConfigList(221).IndataValue, -1)
            ComboBox8.SelectedIndex = If(BigConfig_1000.ConfigList(222).IndataValue < ComboBox8.Items.Count, BigConfig_1000.ConfigList(222).IndataValue, -1)
            EditConfig_4.CValue = BigConfig_1000.ConfigList(223).IndataValue
            ComboBox9.SelectedIndex = If(BigConfig_1000.ConfigList(224).IndataValue < ComboBox9.Items.Count, BigConfig_1000.ConfigList(224).IndataValue, -1)
            ComboBox10.SelectedIndex = If(BigConfig_1000.ConfigList(225).IndataValue < ComboBox10.Items.Count, BigConfig_1000.ConfigList(225).IndataValue, -1)
            EditConfig_5.CValue = BigConfig_1000.ConfigList(226).IndataValue
            ComboBox11.SelectedIndex = If(BigConfig_1000.ConfigList(227).IndataValue < ComboBox11.Items.Count, BigConfig_1000.ConfigList(227).IndataValue, -1)
            ComboBox12.SelectedIndex = If(BigConfig_1000.ConfigList(228).IndataValue < ComboBox12.Items.Count, BigConfig_1000.ConfigList(228).IndataValue, -1)
            EditConfig_6.CValue = BigConfig_1000.ConfigList(229).IndataValue
            ComboBox13.SelectedIndex = If(BigConfig_1000.ConfigList(230).IndataValue < ComboBox13.Items.Count, BigConfig_1000.ConfigList(230).IndataValue, -1)
            ComboBox14.SelectedIndex = If(BigConfig_1000.ConfigList(231).IndataValue < ComboBox14.Items.Count, BigConfig_1000.ConfigList(231).IndataValue, -1)
            EditConfig_7.CValue = BigConfig_1000.ConfigList(232).IndataValue
            ComboBox15.SelectedIndex = If(BigConfig_1000.ConfigList(233).IndataValue < ComboBox15.Items.Count, BigConfig_1000.ConfigList(233).IndataValue, -1)
            ComboBox16.SelectedIndex = If(BigConfig_1000.ConfigList(234).IndataValue < ComboBox16.Items.Count, BigConfig_1000.ConfigList(234).IndataValue, -1)
            EditConfig_8.CValue = BigConfig_1000.ConfigList(235).IndataValue
            ' Worked example: if ComboBox17 holds four items, a stored 2 selects the third item,
            ' while a stored 4 fails 4 < 4 and leaves the box blank.
            ComboBox17.SelectedIndex = If(BigConfig_1000.ConfigList(236).IndataValue < ComboBox17.Items.Count, BigConfig_1000.ConfigList(236).IndataValue, -1)
            ComboBox18.SelectedIndex = If(BigConfig_1000.ConfigList(237).IndataValue < ComboBox18.Items.Count, BigConfig_1000.ConfigList(237).IndataValue, -1)
            EditConfig_9.CValue = BigConfig_1000.ConfigList(238).IndataValue
            ComboBox19.SelectedIndex = If(BigConfig_1000.ConfigList(239).IndataValue < ComboBox19.Items.Count, BigConfig_1000.ConfigList(239).IndataValue, -1)
            ComboBox20.SelectedIndex = If(BigConfig_1000.ConfigList(240).IndataValue < ComboBox20.Items.Count, BigConfig_1000.ConfigList(240).IndataValue, -1)
            EditConfig_10.CValue = BigConfig_1000.ConfigList(241).IndataValue
            ComboBox21.SelectedIndex = If(BigConfig_1000.ConfigList(242).IndataValue < ComboBox21.Items.Count, BigConfig_1000.ConfigList(242).IndataValue, -1)
            ComboBox22.SelectedIndex = If(BigConfig_1000.ConfigList(243).IndataValue < ComboBox22.Items.Count, BigConfig_1000.ConfigList(243).IndataValue, -1)
            EditConfig_11.CValue = BigConfig_1000.ConfigList(244).IndataValue
            ComboBox23.SelectedIndex = If(BigConfig_1000.ConfigList(245).IndataValue < ComboBox23.Items.Count, BigConfig_1000.ConfigList(245).IndataValue, -1)
            ComboBox24.SelectedIndex = If(BigConfig_1000.ConfigList(246).IndataValue < ComboBox24.Items.Count, BigConfig_1000.ConfigList(246).IndataValue, -1)
            EditConfig_12.CValue = BigConfig_1000.ConfigList(247).IndataValue
            ComboBox25.SelectedIndex = If(BigConfig_1000.ConfigList(248).IndataValue < ComboBox25.Items.Count, BigConfig_1000.ConfigList(248).IndataValue, -1)
            ComboBox26.SelectedIndex = If(BigConfig_1000.ConfigList(249).IndataValue < ComboBox26.Items.Count, BigConfig_1000.ConfigList(249).IndataValue, -1)
            EditConfig_13.CValue = BigConfig_1000.ConfigList(250).IndataValue
            ComboBox27.SelectedIndex = If(BigConfig_1000.ConfigList(251).IndataValue < ComboBox27.Items.Count, BigConfig_1000.ConfigList(251).IndataValue, -1)
            ComboBox28.SelectedIndex = If(BigConfig_1000.ConfigList(252).IndataValue < ComboBox28.Items.Count, BigConfig_1000.ConfigList(252).IndataValue, -1)
            EditConfig_14.CValue = BigConfig_1000.ConfigList(253).IndataValue
            ComboBox29.SelectedIndex = If(BigConfig_1000.ConfigList(254).IndataValue < ComboBox29.Items.Count, BigConfig_1000.ConfigList(254).IndataValue, -1)
            ComboBox30.SelectedIndex = If(BigConfig_1000.ConfigList(255).IndataValue < ComboBox30.Items.Count, BigConfig_1000.ConfigList(255).IndataValue, -1)
            EditConfig_15.CValue = BigConfig_1000.ConfigList(256).IndataValue
            ComboBox31.SelectedIndex = If(BigConfig_1000.ConfigList(257).IndataValue < ComboBox31.Items.Count, BigConfig_1000.ConfigList(257).IndataValue, -1)
            ComboBox32.SelectedIndex = If(BigConfig_1000.ConfigList(258).IndataValue < ComboBox32.Items.Count, BigConfig_1000.ConfigList(258).IndataValue, -1)
            EditConfig_16.CValue = BigConfig_1000.ConfigList(259).IndataValue
            ComboBox33.SelectedIndex = If(BigConfig_1000.ConfigList(260).IndataValue < ComboBox33.Items.Count, BigConfig_1000.ConfigList(260).IndataValue, -1)
            ComboBox34.SelectedIndex = If(BigConfig_1000.ConfigList(261).IndataValue < ComboBox34.Items.Count, BigConfig_1000.ConfigList(261).IndataValue, -1)
            EditConfig_17.CValue = BigConfig_1000.ConfigList(262).IndataValue
            ComboBox35.SelectedIndex = If(BigConfig_1000.ConfigList(263).IndataValue < ComboBox35.Items.Count, BigConfig_1000.ConfigList(263).IndataValue, -1)
            ComboBox36.SelectedIndex = If(BigConfig_1000.ConfigList(264).IndataValue < ComboBox36.Items.Count, BigConfig_1000.ConfigList(264).IndataValue, -1)
            ' This is the final read. 212 + 3 × 17 + 2 = 265 is input 18's value slot and the last
            ' slot this form touches.
            EditConfig_18.CValue = BigConfig_1000.ConfigList(265).IndataValue

        Catch ex As Exception
            ' All assignments share one Try. If one slot fails, every slot read before it keeps
            ' its new value, and every control after it keeps whatever it showed before. Only a
            ' single message appears.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub


    ''' <summary>
    ''' This is the exact mirror of ReadValue, using the same slots in the same order. Adding or
    ''' moving an input means editing both methods together.
    ''' </summary>
    Private Sub WriteValue()


        ' The writes run in the same ascending slot order as ReadValue. An exception therefore
        ' stops the write at the same control that would stop a read.
        Try

            ' A combo with nothing selected reports SelectedIndex -1, and then the stored index is
            ' kept.
            If Me.ComboBox1.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(212).IndataValue = Me.ComboBox1.SelectedIndex
            ' The averaging box follows the same blank rule as the type box above it. Only a real
            ' selection (index 0 or more) replaces slot 213.
            If Me.ComboBox2.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(213).IndataValue = Me.ComboBox2.SelectedIndex
            ' The value slot takes CValue exactly as it stands. No range check is done here.
            BigConfig_1000.ConfigList(214).IndataValue = Me.EditConfig_1.CValue

            ' Worked example: if slot 215 held 7 and ComboBox3 has fewer than eight items,
            ' ReadValue showed it blank. This test then skips the write, so the 7 survives the
            ' read and write unchanged.
            If Me.ComboBox3.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(215).IndataValue = Me.ComboBox3.SelectedIndex
            If Me.ComboBox4.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(216).IndataValue = Me.ComboBox4.SelectedIndex
            BigConfig_1000.ConfigList(217).IndataValue = Me.EditConfig_2.CValue

            If Me.ComboBox5.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(218).IndataValue = Me.ComboBox5.SelectedIndex
            If Me.ComboBox6.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(219).IndataValue = Me.ComboBox6.SelectedIndex
            BigConfig_1000.ConfigList(220).IndataValue = Me.EditConfig_3.CValue

            If Me.ComboBox7.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(221).IndataValue = Me.ComboBox7.SelectedIndex
            If Me.ComboBox8.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(222).IndataValue = Me.ComboBox8.SelectedIndex
            BigConfig_1000.ConfigList(223).IndataValue = Me.EditConfig_4.CValue

            If Me.ComboBox9.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(224).IndataValue = Me.ComboBox9.SelectedIndex
            If Me.ComboBox10.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(225).IndataValue = Me.ComboBox10.SelectedIndex
            BigConfig_1000.ConfigList(226).IndataValue = Me.EditConfig_5.CValue

            If Me.ComboBox11.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(227).IndataValue = Me.ComboBox11.SelectedIndex
            If Me.ComboBox12.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(228).IndataValue = Me.ComboBox12.SelectedIndex
            BigConfig_1000.ConfigList(229).IndataValue = Me.EditConfig_6.CValue

            If Me.ComboBox13.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(230).IndataValue = Me.ComboBox13.SelectedIndex
            If Me.ComboBox14.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(231).IndataValue = Me.ComboBox14.SelectedIndex
            BigConfig_1000.ConfigList(232).IndataValue = Me.EditConfig_7.CValue

            If Me.ComboBox15.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(233).IndataValue = Me.ComboBox15.SelectedIndex
            If Me.ComboBox16.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(234).IndataValue = Me.ComboBox16.SelectedIndex
            BigConfig_1000.ConfigList(235).IndataValue = Me.EditConfig_8.CValue

            If Me.ComboBox17.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(236).IndataValue = Me.ComboBox17.SelectedIndex
            If Me.ComboBox18.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(237).IndataValue = Me.ComboBox18.SelectedIndex
            ' Input 9's value goes to 212 + 3 × 8 + 2 = 238, matching EditConfig_9's slot in
            ' ReadValue.
            BigConfig_1000.ConfigList(238).IndataValue = Me.EditConfig_9.CValue

            If Me.ComboBox19.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(239).IndataValue = Me.ComboBox19.SelectedIndex
            If Me.ComboBox20.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(240).IndataValue = Me.ComboBox20.SelectedIndex
            BigConfig_1000.ConfigList(241).IndataValue = Me.EditConfig_10.CValue

            If Me.ComboBox21.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(242).IndataValue = Me.ComboBox21.SelectedIndex
            If Me.ComboBox22.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(243).IndataValue = Me.ComboBox22.SelectedIndex
            BigConfig_1000.ConfigList(244).IndataValue = Me.EditConfig_11.CValue

            If Me.ComboBox23.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(245).IndataValue = Me.ComboBox23.SelectedIndex
            If Me.ComboBox24.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(246).IndataValue = Me.ComboBox24.SelectedIndex
            BigConfig_1000.ConfigList(247).IndataValue = Me.EditConfig_12.CValue

            If Me.ComboBox25.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(248).IndataValue = Me.ComboBox25.SelectedIndex
            If Me.ComboBox26.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(249).IndataValue = Me.ComboBox26.SelectedIndex
            BigConfig_1000.ConfigList(250).IndataValue = Me.EditConfig_13.CValue

            If Me.ComboBox27.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(251).IndataValue = Me.ComboBox27.SelectedIndex
            If Me.ComboBox28.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(252).IndataValue = Me.ComboBox28.SelectedIndex
            BigConfig_1000.ConfigList(253).IndataValue = Me.EditConfig_14.CValue

            If Me.ComboBox29.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(254).IndataValue = Me.ComboBox29.SelectedIndex
            If Me.ComboBox30.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(255).IndataValue = Me.ComboBox30.SelectedIndex
            BigConfig_1000.ConfigList(256).IndataValue = Me.EditConfig_15.CValue

            If Me.ComboBox31.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(257).IndataValue = Me.ComboBox31.SelectedIndex
            If Me.ComboBox32.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(258).IndataValue = Me.ComboBox32.SelectedIndex
            BigConfig_1000.ConfigList(259).IndataValue = Me.EditConfig_16.CValue

            If Me.ComboBox33.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(260).IndataValue = Me.ComboBox33.SelectedIndex
            If Me.ComboBox34.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(261).IndataValue = Me.ComboBox34.SelectedIndex
            BigConfig_1000.ConfigList(262).IndataValue = Me.EditConfig_17.CValue

            If Me.ComboBox35.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(263).IndataValue = Me.ComboBox35.SelectedIndex
            If Me.ComboBox36.SelectedIndex >= 0 Then BigConfig_1000.ConfigList(264).IndataValue = Me.ComboBox36.SelectedIndex
            ' This is the last write, slot 265. Any slot after it is handled by other pages, such
            ' as the module page's word 269.
            BigConfig_1000.ConfigList(265).IndataValue = Me.EditConfig_18.CValue


        Catch ex As Exception
            ' As in ReadValue, a failure partway through leaves the earlier slots already
            ' overwritten and the later ones unchanged.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub


    ''' <summary>
    ''' Linguister only passes caption text to SetLanText. It changes no combo selection and no
    ''' table slot.
    ''' </summary>
    Private Sub Linguister()
        ' The three arrays are parallel: the same position holds the same caption in simplified
        ' Chinese, traditional Chinese and English, so all three must keep four entries in the
        ' same order.
        SetLanText(Me, {"开关量输入口设置", "有效类型", "设置", "延时时间"}, {"開關量輸入口設置", "有效類型", "設置", "延時時間"}, {"Digital Inputs", "Active Type", "Function", "Delay"})
    End Sub

End Class
