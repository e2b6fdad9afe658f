''' <summary>
''' Maps the options on this form onto single bits of the register values held as hex text in the
''' D3589 write boxes. Each handler reads the box, changes only its own bits and writes the text
''' back, so bits set elsewhere on the main window are kept.
''' </summary>
Public Class AdvancedSettingsForm

    'This form is designed to handle all the checkboxes without labels that handle smaller register options that
    'almost all user will not need

    'masks DC1558A
    Const dvdt1nsmask As Byte = &H3F
    ''' <summary>
    ''' Bits 7-6 of B1DTV1 hold the slew code: 00 is 1ns, 01 (&amp;H40) is 2ns, 10 (&amp;H80) is 4ns
    ''' and 11 (&amp;HC0) is 8ns. The 1ns mask (&amp;H3F) clears both bits, which is also the 1ns
    ''' code.
    ''' </summary>
    Const dvdt2nsmask As Byte = &H40
    Const dvdt4nsmask As Byte = &H80
    ''' <summary>
    ''' Because this value covers both code bits, it also isolates the field when reading.
    ''' </summary>
    Const dvdt8nsmask As Byte = &HC0
    ''' <summary>
    ''' This is bit 5 of each DTV1 register; &amp;HDF is its complement and clears only that bit.
    ''' </summary>
    Const PGOODslewONmask As Byte = &HDF
    Const PGOODslewOFFmask As Byte = &H20
    ''' <summary>
    ''' This is bit 7. It carries keep-alive in B1DTV2, B2DTV2, B3DTV2 and L2DTV1, and the timeout
    ''' hard-shutdown option in SCR2.
    ''' </summary>
    Const KeepAliveONmask As Byte = &H80
    Const KeepAliveOFFmask As Byte = &H7F
    Const PGOODResetONmask As Byte = &H7F
    Const PGOODResetOFFmask As Byte = &H80
    ''' <summary>
    ''' These are SCR2 bits 0 to 6, one per output, in the order Buck 1, Buck 2, Buck 3, BuckBoost,
    ''' LDO2, LDO3, LDO4. Each Wait mask is the complement of the Dontwait mask above it.
    ''' </summary>
    Const B1Dontwaitfor300mVmask As Byte = &H1
    Const B1Waitfor300mVmask As Byte = &HFE
    Const B2Dontwaitfor300mVmask As Byte = &H2
    Const B2Waitfor300mVmask As Byte = &HFD
    Const B3Dontwaitfor300mVmask As Byte = &H4
    Const B3Waitfor300mVmask As Byte = &HFB
    Const BBDontwaitfor300mVMask As Byte = &H8
    Const BBWaitfor300mVmask As Byte = &HF7
    Const LDO2Dontwaitfor300mVMask As Byte = &H10
    Const LDO2Waitfor300mVmask As Byte = &HEF
    Const LDO3dontwaitfor300mVMask As Byte = &H20
    Const LDO3Waitfor300mVmask As Byte = &HDF
    Const LDO4Dontwaitfor300mVMask As Byte = &H40
    Const LDO4Waitfor300mVmask As Byte = &HBF

    ''' <summary>
    ''' Shown is raised only the first time the form is displayed. OK hides the form rather than
    ''' closing it, so a later Show keeps the controls as they were left and does not reread the
    ''' register boxes.
    ''' </summary>
    Private Sub AdvancedSettingsForm_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        'Combbox for DTV1
        Dim DTVBits As Byte
        ' Keeps only bits 7-6. For example "A5" gives &HA5 And &HC0 = &H80, which selects index 2,
        ' 4ns. Text that does not parse as a hex value from 00 to FF throws here and in every
        ' handler below.
        DTVBits = Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And dvdt8nsmask
        ' Setting SelectedIndex raises SelectedIndexChanged when the index changes, and that
        ' handler rewrites B1DTV1writeBox with the same bits, uppercased and padded to two digits.
        ' Setting Checked below does not raise Click, so the other register boxes are not
        ' rewritten on load.
        If DTVBits = dvdt8nsmask Then
            'change the combo box
            ComboBox1.SelectedIndex = 3
        ElseIf DTVBits = dvdt4nsmask Then
            'change the combo box
            ComboBox1.SelectedIndex = 2
        ElseIf DTVBits = dvdt2nsmask Then
            'change the combo box
            ComboBox1.SelectedIndex = 1
        Else
            'change the combo box
            ComboBox1.SelectedIndex = 0
        End If
        'Checkbox for SCR2 PGOOD_TIMEOUT HS
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And KeepAliveONmask) Then
            'change the box to indicate 
            CheckBox5.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox5.Checked = False
        End If
        'Checkboxes for B1DTV1 registers
        If (Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And PGOODslewOFFmask) Then
            'change the box to indicate 
            CheckBox1.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox1.Checked = False
        End If
        'Checkboxes for B2DTV1 registers
        If (Convert.ToByte(D3589.B2DTV1writeBox.Text, 16) And PGOODslewOFFmask) Then
            'change the box to indicate 
            CheckBox2.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox2.Checked = False
        End If
        'Checkboxes for B3DTV1 registers
        If (Convert.ToByte(D3589.B3DTV1writeBox.Text, 16) And PGOODslewOFFmask) Then
            'change the box to indicate 
            CheckBox3.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox3.Checked = False
        End If
        'Checkboxes for L2DTV1 registers
        If (Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) And PGOODslewOFFmask) Then
            'change the box to indicate 
            CheckBox4.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox4.Checked = False
        End If


        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B1Dontwaitfor300mVmask) Then
            'change the box to indicate B1Dontwaitfor300mVmask
            CheckBox6.Checked = True
        Else
            'change the box to indicate B1Waitfor300mVmask
            CheckBox6.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B2Dontwaitfor300mVmask) Then
            'change the box to indicate B2Dontwaitfor300mVmask
            CheckBox7.Checked = True
        Else
            'change the box to indicate B2Waitfor300mVmask
            CheckBox7.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B3Dontwaitfor300mVmask) Then
            'change the box to indicate B3Dontwaitfor300mVmask
            CheckBox8.Checked = True
        Else
            'change the box to indicate B3Waitfor300mVmask
            CheckBox8.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And BBDontwaitfor300mVMask) Then
            'change the box to indicate BBDontwaitfor300mVMask
            CheckBox9.Checked = True
        Else
            'change the box to indicate BBWaitfor300mVmask
            CheckBox9.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO2Dontwaitfor300mVMask) Then
            'change the box to indicate LDO2Dontwaitfor300mVMask
            CheckBox10.Checked = True
        Else
            'change the box to indicate LDO2Waitfor300mVmask
            CheckBox10.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO3dontwaitfor300mVMask) Then
            'change the box to indicate LDO3dontwaitfor300mVMask
            CheckBox11.Checked = True
        Else
            'change the box to indicate LDO3Waitfor300mVmask
            CheckBox11.Checked = False
        End If
        'Checkbox for SCR2 Regester PGOOD_RESET
        If (Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO4Dontwaitfor300mVMask) Then
            'change the box to indicate LDO4Dontwaitfor300mVMask
            CheckBox12.Checked = True
        Else
            'change the box to indicate LDO4Waitfor300mVmask
            CheckBox12.Checked = False
        End If


        'Checkbox for L2DTV1 registers
        If (Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) And KeepAliveONmask) Then
            'change the box to indicate 
            CheckBox13.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox13.Checked = False
        End If
        'Checkboxes for B3DTV2 registers
        If (Convert.ToByte(D3589.B3DTV2writeBox.Text, 16) And KeepAliveONmask) Then
            'change the box to indicate 
            CheckBox14.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox14.Checked = False
        End If
        'Checkboxes for B2DTV2 registers
        If (Convert.ToByte(D3589.B2DTV2writeBox.Text, 16) And KeepAliveONmask) Then
            'change the box to indicate 
            CheckBox15.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox15.Checked = False
        End If
        'Checkboxes for B1DTV2 registers
        If (Convert.ToByte(D3589.B1DTV2writeBox.Text, 16) And KeepAliveONmask) Then
            'change the box to indicate 
            CheckBox16.Checked = True
        Else
            'change the box to indicate OFF
            CheckBox16.Checked = False
        End If
    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        ' Hide keeps this instance and its control state for the next Show.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Rewrites only bits 7-6 of B1DTV1. With DropDownList the user can pick only indexes 0 to 3;
    ''' any other index, including -1, takes the Else branch.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        'To clear the current bits in the B1DTV1 register
        Dim newByte As Byte
        'determine if the form has changed the state 
        If ComboBox1.SelectedIndex = 0 Then              '000 1ns dv/dt
            ' Clearing both code bits leaves 00, which is the 1ns code.
            newByte = Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And dvdt1nsmask
        ElseIf ComboBox1.SelectedIndex = 1 Then          '001 2ns dv/dt
            'clear the 7 and 8 bit and the 6 is already cleared so just add it
            newByte = (Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And dvdt1nsmask) + dvdt2nsmask
        ElseIf ComboBox1.SelectedIndex = 2 Then              '010 4ns  dv/dt
            ' Adding after the And gives the same result as Or, because the cleared bits cannot
            ' carry. For example &HA5 And &H3F = &H25, and adding &H80 gives &HA5.
            newByte = (Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And dvdt1nsmask) + dvdt4nsmask
        Else                          '011 8ns dv/dt
            ' Or sets both code bits whatever they held, so no clear is needed first.
            newByte = (Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) Or dvdt8nsmask)
        End If

        'TextBox to disply the result
        If newByte < 16 Then
            'add a starting zero
            D3589.B1DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            ' The text is always two uppercase digits. Values below 16 get a leading zero above,
            ' so &H05 becomes "05", and ToUpper turns "a5" into "A5".
            D3589.B1DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Click is raised after the box has toggled, so Checked already holds the new state.
    ''' </summary>
    Private Sub CheckBox5_Click(sender As Object, e As EventArgs) Handles CheckBox5.Click
        Dim newByte As Byte
        If CheckBox5.Checked = True Then
            ' Sets bit 7 of SCR2 and leaves bits 0 to 6 as they are.
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or KeepAliveONmask
        Else
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And KeepAliveOFFmask
        End If
        ' Pads to two digits, the same as for B1DTV1.
        If newByte < 16 Then
            'add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Changes only bit 5 of B1DTV1; the slew code in bits 7-6 is left as read.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        'B1DTV1 register
        'clear the current bits in the B1DTV1 register
        Dim newByte As Byte
        If CheckBox1.Checked = True Then
            ' Checked sets bit 5 and unchecked clears it.
            newByte = Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            'Should toggle the bit
            newByte = Convert.ToByte(D3589.B1DTV1writeBox.Text, 16) And PGOODslewONmask
        End If

        If newByte < 16 Then
            D3589.B1DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B1DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Same bit 5 rule as CheckBox1, applied to B2DTV1.
    ''' </summary>
    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        'Should toggle the bit
        Dim newByte As Byte
        If CheckBox2.Checked = True Then
            newByte = Convert.ToByte(D3589.B2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            newByte = Convert.ToByte(D3589.B2DTV1writeBox.Text, 16) And PGOODslewONmask
        End If

        If newByte < 16 Then
            D3589.B2DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B2DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Same bit 5 rule, applied to B3DTV1.
    ''' </summary>
    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
        'Should toggle the bit
        Dim newByte As Byte
        If CheckBox3.Checked = True Then
            newByte = Convert.ToByte(D3589.B3DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else
            newByte = Convert.ToByte(D3589.B3DTV1writeBox.Text, 16) And PGOODslewONmask
        End If

        If newByte < 16 Then
            D3589.B3DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B3DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 7 of L2DTV1 is driven by CheckBox13, so both handlers must keep masking rather than
    ''' writing whole values.
    ''' </summary>
    Private Sub CheckBox4_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click
        'Should toggle the bit
        Dim newByte As Byte
        If CheckBox4.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) Or PGOODslewOFFmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) And PGOODslewONmask
        End If

        If newByte < 16 Then
            D3589.L2DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else

            D3589.L2DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' SCR2 is shared by CheckBox5 to CheckBox12. Each touches a single bit, so the final value
    ''' depends only on the final box states, not on the click order.
    ''' </summary>
    Private Sub CheckBox6_Click(sender As Object, e As EventArgs) Handles CheckBox6.Click
        Dim newByte As Byte
        If CheckBox6.Checked = True Then                                                    'Checkbox is indicating On
            ' Bit 0, Buck 1.
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or B1Dontwaitfor300mVmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B1Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 1 of SCR2, Buck 2.
    ''' </summary>
    Private Sub CheckBox7_Click(sender As Object, e As EventArgs) Handles CheckBox7.Click
        Dim newByte As Byte
        If CheckBox7.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or B2Dontwaitfor300mVmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B2Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 2 of SCR2, Buck 3.
    ''' </summary>
    Private Sub CheckBox8_Click(sender As Object, e As EventArgs) Handles CheckBox8.Click
        Dim newByte As Byte
        If CheckBox8.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or B3Dontwaitfor300mVmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And B3Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 3 of SCR2, BuckBoost.
    ''' </summary>
    Private Sub CheckBox9_Click(sender As Object, e As EventArgs) Handles CheckBox9.Click
        Dim newByte As Byte
        If CheckBox9.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or BBDontwaitfor300mVMask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And BBWaitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 4 of SCR2, LDO2.
    ''' </summary>
    Private Sub CheckBox10_Click(sender As Object, e As EventArgs) Handles CheckBox10.Click
        Dim newByte As Byte
        If CheckBox10.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or LDO2Dontwaitfor300mVMask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO2Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 5 of SCR2, LDO3.
    ''' </summary>
    Private Sub CheckBox11_Click(sender As Object, e As EventArgs) Handles CheckBox11.Click
        Dim newByte As Byte
        If CheckBox11.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or LDO3dontwaitfor300mVMask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO3Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 6 of SCR2, LDO4.
    ''' </summary>
    Private Sub CheckBox12_Click(sender As Object, e As EventArgs) Handles CheckBox12.Click
        Dim newByte As Byte
        If CheckBox12.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) Or LDO4Dontwaitfor300mVMask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.SCR2writeBox.Text, 16) And LDO4Waitfor300mVmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.SCR2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.SCR2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Keep-alive for LDO2 sits in bit 7 of L2DTV1, not in a DTV2 register as it does for the
    ''' bucks.
    ''' </summary>
    Private Sub CheckBox13_Click(sender As Object, e As EventArgs) Handles CheckBox13.Click
        Dim newByte As Byte
        If CheckBox13.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) Or KeepAliveONmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.L2DTV1writeBox.Text, 16) And KeepAliveOFFmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.L2DTV1writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.L2DTV1writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 7 of B3DTV2.
    ''' </summary>
    Private Sub CheckBox14_Click(sender As Object, e As EventArgs) Handles CheckBox14.Click
        Dim newByte As Byte
        If CheckBox14.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.B3DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.B3DTV2writeBox.Text, 16) And KeepAliveOFFmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.B3DTV2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B3DTV2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 7 of B2DTV2.
    ''' </summary>
    Private Sub CheckBox15_Click(sender As Object, e As EventArgs) Handles CheckBox15.Click
        Dim newByte As Byte
        If CheckBox15.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.B2DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.B2DTV2writeBox.Text, 16) And KeepAliveOFFmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.B2DTV2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B2DTV2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Bit 7 of B1DTV2. This is a different register from B1DTV1, so it does not touch the
    ''' slew-code bits 7-6 there.
    ''' </summary>
    Private Sub CheckBox16_Click(sender As Object, e As EventArgs) Handles CheckBox16.Click
        Dim newByte As Byte
        If CheckBox16.Checked = True Then                                                    'Checkbox is indicating On
            newByte = Convert.ToByte(D3589.B1DTV2writeBox.Text, 16) Or KeepAliveONmask
        Else                                                                                'Checkbox is indicating Off
            newByte = Convert.ToByte(D3589.B1DTV2writeBox.Text, 16) And KeepAliveOFFmask
        End If

        If newByte < 16 Then
            'Add a starting zero
            D3589.B1DTV2writeBox.Text = "0" + Convert.ToString(newByte, 16).ToUpper
        Else
            D3589.B1DTV2writeBox.Text = Convert.ToString(newByte, 16).ToUpper
        End If

    End Sub
End Class
