' Sets up a form for choosing electrode array layouts. On load it gathers each layout's text
' boxes, picture boxes, graphics and bitmaps into nine 0-based slot arrays, computes the drawing
' scale, and prefills check boxes and point totals from nABMN_arrays. The option buttons and
' numeric up-downs each rebuild one layout through its own routine, then call
' get_all_NABMN_NAB_info to refresh the shared totals. Most handlers do nothing until form_loaded
' is set as the last step of Load, so value changes during setup trigger no recalculation. The
' surface and crosshole options share the crosshole and crosshole2 flags.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FormArrays
	Inherits System.Windows.Forms.Form
	
	'*************************************************************************
	
	Private Sub FormArrays_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        ' Slot order must match the layout order used below: 0 ALNOVIK, 1 Wenner, 2 Schlumberger,
        ' 3 DPDP, 4 BPBP, 5 gradient, 6 pole-dipole, 7 pole-pole, 8 own.
        nAB4oneArray(0) = TextNAB_ZZ
        nAB4oneArray(1) = TextNAB_Wenner
        nAB4oneArray(2) = TextNAB_Schlumberger
        nAB4oneArray(3) = TextNAB_DPDP
        nAB4oneArray(4) = TextNAB_BPBP
        nAB4oneArray(5) = TextNAB_Gradient
        nAB4oneArray(6) = TextNAB_Pole_dipole
        nAB4oneArray(7) = TextNAB_Pole_pole
        nAB4oneArray(8) = TextNAB_Own
		
        ' Both per-layout text-box arrays below use the same nine slot indices as nAB4oneArray.
        Ntext_NABMN_array(0) = Text_NABMN_ZZsurface
        Ntext_NABMN_array(1) = Text_NABMN_Wenner
        Ntext_NABMN_array(2) = Text_NABMN_Schlumberger
        Ntext_NABMN_array(3) = Text_NABMN_DPDP
        Ntext_NABMN_array(4) = Text_NABMN_BPBP
        Ntext_NABMN_array(5) = Text_NABMN_Gradient
        Ntext_NABMN_array(6) = Text_NABMN_BPP
        Ntext_NABMN_array(7) = Text_NABMN_PP
        Ntext_NABMN_array(8) = Text_NABMN_Own
		
        Ntext_NAB_array(0) = Text_NAB_ZZsurface
        Ntext_NAB_array(1) = Text_NAB_Wenner
        Ntext_NAB_array(2) = Text_NAB_Schlumberger
        Ntext_NAB_array(3) = Text_NAB_DPDP
        Ntext_NAB_array(4) = Text_NAB_BPBP
        Ntext_NAB_array(5) = Text_NAB_Gradient
        Ntext_NAB_array(6) = Text_NAB_BPP
        Ntext_NAB_array(7) = Text_NAB_PP
        Ntext_NAB_array(8) = Text_NAB_Own
		
        ' The picture boxes, graphics objects and bitmaps are slotted in the same order, so one
        ' index reaches every control of a layout.
        NPictBox4oneArray(0) = PictArrayGraphZZ
        NPictBox4oneArray(1) = PictArrayGraph_Wenner
        NPictBox4oneArray(2) = PictArrayGraph_Schlumberger
        NPictBox4oneArray(3) = PictArrayGraph_DPDP
        NPictBox4oneArray(4) = PictArrayGraph_BPBP
        NPictBox4oneArray(5) = PictArrayGraph_Gradient
        NPictBox4oneArray(6) = PictArrayGraph_DPP
        NPictBox4oneArray(7) = PictArrayGraph_PP
        NPictBox4oneArray(8) = PictArrayGraph_Own
		
        NGraph4oneArray(0) = graf_ArrayZZsurface
        NGraph4oneArray(1) = graf_ArrayWenner
        NGraph4oneArray(2) = graf_ArraySchlumberger
        NGraph4oneArray(3) = graf_ArrayDPDP
        NGraph4oneArray(4) = graf_ArrayBPBP
        NGraph4oneArray(5) = graf_ArrayGradient
        NGraph4oneArray(6) = graf_ArrayBPP
        NGraph4oneArray(7) = graf_ArrayPP
        NGraph4oneArray(8) = graf_ArrayOwn
		
        Nimage4oneArray(0) = bmPictBox_ArrayZZsurface
        Nimage4oneArray(1) = bmPictBox_ArrayWenner
        Nimage4oneArray(2) = bmPictBox_ArraySchlumberger
        Nimage4oneArray(3) = bmPictBox_ArrayDPDP
        Nimage4oneArray(4) = bmPictBox_ArrayBPBP
        Nimage4oneArray(5) = bmPictBox_ArrayGradient
        Nimage4oneArray(6) = bmPictBox_ArrayBPP
        Nimage4oneArray(7) = bmPictBox_ArrayPP
        Nimage4oneArray(8) = bmPictBox_ArrayOwn
		
		ComReCalculate.Visible = False
		
		' Status bar items 1 and 2 show the current spacing and sampling time, with the numbers
		' concatenated onto the labels. The strip must hold at least three items, or Item throws.
		StatusBarArrays.Items.Item(1).Text = "Spacing(m): " & spacing
		StatusBarArrays.Items.Item(2).Text = "Sampling Time(s): " & time4oneAB
		
        ' xs is the left and right margin in drawing units. It is subtracted twice when the
        ' per-electrode step xd is computed.
        xs = 20
        ' Short fields take the rounded Double result. With zlong_Arrays = 460, zs = 368.
        zs = zlong_Arrays * 4.0# / 5.0#
        ' The drawing width minus a 20-unit margin on each side is split per electrode. For
        ' example, xlong_Arrays = 900 and total_electrode = 32 give xd = 860 / 32, so 27. A
        ' total_electrode of zero gives an infinite quotient, and converting it to Short throws an
        ' OverflowException.
        xd = ((xlong_Arrays - 2 * xs) / total_electrode)
        ' This reduces to zs / 40, so zs = 368 gives zd = 9.
        zd = (zlong_Arrays - (zlong_Arrays - zs)) / 40

        ' docheck stays False while the loop below sets check states in code, and becomes True
        ' again once the loop ends.
        docheck = False

        For i As Integer = 1 To narrays

            ' nABMN_arrays is 1-based (1 = ALNOVIK surface, 9 = own), while the check boxes,
            ' total boxes and lookup arrays are 0-based, hence i - 1. A count of zero or less
            ' leaves that layout's boxes untouched.
            If nABMN_arrays(i) > 0 Then

                ' Only the ALNOVIK surface layout derives its total from the electrode count. It
                ' also copies nAB_arrays(1) into two different boxes and draws its graph here.
                If i = 1 Then
                    CheckArrays(i - 1).CheckState = System.Windows.Forms.CheckState.Checked
                    ' The ALNOVIK surface total multiplies the per-position count by the usable
                    ' electrodes. For example, 4 per position with 32 electrodes and none unused
                    ' gives 4 * (32 - 3 - 0) = 116.
                    TextTotalPoints(i - 1).Text = nABMN_arrays(i) * (total_electrode - 3 - Nunused_electrodes)
                    ' The NABMN box on the ALNOVIK tab mirrors the total just computed, for
                    ' example 116.
                    Text_NABMN_ZZsurface.Text = TextTotalPoints(i - 1).Text
                    Text_NAB_ZZsurface.Text = nAB_arrays(1)
                    ' Slot 0 of nAB4oneArray is TextNAB_ZZ, a separate control from
                    ' Text_NAB_ZZsurface, so both receive the same value.
                    nAB4oneArray(i - 1).Text = nAB_arrays(1)
                    draw_array_graph(1)

                ElseIf i = 9 Then    'need since nABMN does not equal
                    ' The own layout shows its stored count unchanged as the total, with no
                    ' electrode multiplication.
                    CheckArrays(i - 1).CheckState = System.Windows.Forms.CheckState.Checked
                    TextTotalPoints(i - 1).Text = nABMN_arrays(i)
                Else
                    ' The remaining layouts also show their stored count directly. A count of 30
                    ' shows "30", converted implicitly under Option Strict Off.
                    CheckArrays(i - 1).CheckState = System.Windows.Forms.CheckState.Checked
                    TextTotalPoints(i - 1).Text = nABMN_arrays(i)
                End If
            End If

        Next i

        docheck = True

        ' This runs once, after every total box is filled, so it sees the complete prefilled
        ' state.
        get_all_NABMN_NAB_info()

        ' Set last so that the form_loaded-gated handlers ignore the change events raised while
        ' controls were filled above.
        form_loaded = True

    End Sub

    ''' <summary>
    ''' Choosing surface clears both crosshole flags before ZZ_array runs. eventSender.Checked is
    ''' resolved by late binding, which Option Strict Off allows.
    ''' </summary>
    Private Sub OptSurface_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptSurface.CheckedChanged
        If form_loaded Then
            ' Radio buttons raise CheckedChanged both when they gain and when they lose the
            ' selection. Acting only when Checked avoids rebuilding twice per switch.
            If eventSender.Checked Then
                crosshole = False
                crosshole2 = False
                ZZ_array()
                get_all_NABMN_NAB_info()
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves six status panels. It closes the form only when the clicked panel's text
    ''' is exactly "Exit", so the other panels do nothing.
    ''' </summary>
    Private Sub StatusBarArrays_PanelClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _StatusBarArrays_Panel1.Click, _StatusBarArrays_Panel2.Click, _StatusBarArrays_Panel3.Click, _StatusBarArrays_Panel4.Click, _StatusBarArrays_Panel5.Click, _StatusBarArrays_Panel6.Click
        Dim Panel As System.Windows.Forms.ToolStripStatusLabel = eventSender
        If Panel.Text = "Exit" Then
            Me.Close()
        End If
	End Sub
	
	''' <summary>
	''' Every layout tab has a back button like this one that returns to tab 0.
	''' </summary>
	Private Sub ButWennerBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButWennerBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButZZSurfaceBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButZZSurfaceBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButSchlumbergerBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSchlumbergerBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButDPDPBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDPDPBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButBPBPBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBPBPBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButGradientBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGradientBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButBPPBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBPPBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButPPBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPPBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	Private Sub ButOwnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOwnBack.Click
        TabArrays.SelectedIndex = 0
	End Sub
	
	''' <summary>
	''' Crosshole option 1 sets crosshole and clears crosshole2, the reverse of option 2. Unlike the
	''' other handlers, neither crosshole handler checks form_loaded.
	''' </summary>
	Private Sub RadioButtonCrosshole1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCrosshole1.CheckedChanged
		If RadioButtonCrosshole1.Checked Then
            crosshole2 = False
            crosshole = True
            ZZ_array()
            get_all_NABMN_NAB_info()
        End If
    End Sub

    Private Sub RadioButtonCrosshole2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCrosshole2.CheckedChanged
        If RadioButtonCrosshole2.Checked Then
            crosshole2 = True
            crosshole = False
            ZZ_array()
            get_all_NABMN_NAB_info()
        End If
	End Sub

    ''' <summary>
    ''' This up-down and NumericUpDownDPDP both rebuild the dipole-dipole layout through dpdp.
    ''' </summary>
    Private Sub NumericUpDownDPDPL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDPDPL.ValueChanged

        If form_loaded Then
            dpdp()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    ''' <summary>
    ''' NumericUpDownBPP_LL and NumericUpDownBPPL both drive pole_dipole_x2, so changing either one
    ''' rebuilds the same pole-dipole layout.
    ''' </summary>
    Private Sub NumericUpDownBPP_LL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownBPP_LL.ValueChanged

        If form_loaded Then
            pole_dipole_x2()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    Private Sub NumericUpDownPLPL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownPLPL.ValueChanged

        If form_loaded Then
            polepole()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the ZZ layout under whichever crosshole flags the option buttons last set.
    ''' </summary>
    Private Sub NumericUpDownZZL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownZZL.ValueChanged

        If form_loaded Then
            ZZ_array()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog opens the help form modally, so this form waits until the help is closed.
    ''' </summary>
    Private Sub But_help_own_array_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_help_own_array.Click
        Help4Own_Array.ShowDialog()
    End Sub

    Private Sub NumericUpDownBPPL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownBPPL.ValueChanged

        If form_loaded Then
            pole_dipole_x2()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    Private Sub NumericUpDownWennerL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownWennerL.ValueChanged

        If form_loaded Then
            calculate_wenner_array()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    Private Sub NumericUpDownGradient_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownGradient.ValueChanged

        If form_loaded Then
            gradient()
            get_all_NABMN_NAB_info()
        End If

    End Sub

    Private Sub NumericUpDownBPBP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownBPBP.ValueChanged

        If form_loaded Then
            bpbp()
            get_all_NABMN_NAB_info()
        End If
    End Sub

    ''' <summary>
    ''' NumericUpDownSchlumbM and NumericUpDownSchlumbN both call Schlumberger, so either value
    ''' change rebuilds the whole layout before the totals refresh.
    ''' </summary>
    Private Sub NumericUpDownSchlumbM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSchlumbM.ValueChanged
        If form_loaded Then
            Schlumberger()
            get_all_NABMN_NAB_info()
        End If
    End Sub
	
	Private Sub NumericUpDownDPDP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDPDP.ValueChanged
		
		' The explicit "= True" comparison behaves the same as the bare form_loaded test used by
		' the other handlers.
		If form_loaded = True Then
			dpdp()
			get_all_NABMN_NAB_info()
		End If
		
	End Sub
	
	
	Private Sub NumericUpDownSchlumbN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSchlumbN.ValueChanged
		If form_loaded Then
			Schlumberger()
			get_all_NABMN_NAB_info()
		End If
	End Sub
	
	''' <summary>
	''' Shows the Schlumberger help form modally, in the same way as the own-array help button.
	''' </summary>
	Private Sub ButHelpSchlumberger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelpSchlumberger.Click
		Help4Schlumberger.ShowDialog()
	End Sub
End Class
