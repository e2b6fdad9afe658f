''' <summary>
''' Drives the program as a user would: the main window D3589's default instance, its write
''' boxes, and the Advanced Settings dialog opened from its button.
''' </summary>
Public Class AdvancedSettingsTests

    Private Shared ReadOnly Property Forms As Global.TellaLix.DemoBoards.DC1558A.My.MyProject.MyForms
        Get
            Return Global.TellaLix.DemoBoards.DC1558A.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The write boxes in the order B1DTV1, B2DTV1, B3DTV1, L2DTV1, B1DTV2, B2DTV2, B3DTV2, SCR2.
    ''' </summary>
    Private Shared Function WriteBoxes() As TextBox()
        With Forms.D3589
            Return {.B1DTV1writeBox, .B2DTV1writeBox, .B3DTV1writeBox, .L2DTV1writeBox,
                    .B1DTV2writeBox, .B2DTV2writeBox, .B3DTV2writeBox, .SCR2writeBox}
        End With
    End Function

    Private Shared Function Texts() As String()
        Return WriteBoxes().Select(Function(box) box.Text).ToArray()
    End Function

    ''' <summary>
    ''' Starts from a new main window whose boxes hold the given texts, clicks its Advanced
    ''' Settings button and lets the dialog's Shown run.
    ''' </summary>
    Private Shared Function OpenDialog(ParamArray boxTexts As String()) As AdvancedSettingsForm
        Forms.AdvancedSettingsForm = Nothing
        Forms.D3589 = Nothing
        For i = 0 To boxTexts.Length - 1
            WriteBoxes()(i).Text = boxTexts(i)
        Next
        Forms.D3589.Show()
        Forms.D3589.cmdAdvancedSettings.PerformClick()
        Application.DoEvents()
        Return Forms.AdvancedSettingsForm
    End Function

    ''' <summary>
    ''' What a user's click does: the box toggles and its Click is raised.
    ''' </summary>
    Private Shared Sub ClickBox(box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks an unchecked box on and off twice: from lowercase text holding every bit but its
    ''' own, and from a single "0". Only its own bit of its own register may change, and the text
    ''' written back is always two uppercase hex digits.
    ''' </summary>
    Private Shared Sub AssertOwnsBit(box As CheckBox, register As Integer, mask As Integer)
        For Each start In {(255 Xor mask).ToString("x2"), "0"}
            WriteBoxes()(register).Text = start
            Dim expected = Texts()
            Dim value = Convert.ToInt32(start, 16)
            ClickBox(box)
            expected(register) = (value Or mask).ToString("X2")
            Assert.Equal(expected, Texts())
            ClickBox(box)
            expected(register) = value.ToString("X2")
            Assert.Equal(expected, Texts())
        Next
    End Sub

    <Fact>
    Public Sub OpeningTheDialogReadsTheBoxes()
        ' The dv/dt item from bits 7-6 of B1DTV1, whose text stays as it was.
        For Each pair In {"25 1ns", "65 2ns", "E5 8ns", "A5 4ns"}
            Dim code = pair.Split(" "c)(0)
            Dim dialog = OpenDialog(code, "DF", "20", "80", "7F", "80", "7F", "95")
            Assert.True(dialog.Visible)
            Assert.Equal(pair.Split(" "c)(1), dialog.ComboBox1.Text)
            Assert.Equal(code, Forms.D3589.B1DTV1writeBox.Text)
        Next
        With Forms.AdvancedSettingsForm
            ' PGOOD slew: bit 5 of B1DTV1, B2DTV1, B3DTV1, L2DTV1.
            Assert.Equal({True, False, True, False},
                         { .CheckBox1.Checked, .CheckBox2.Checked, .CheckBox3.Checked, .CheckBox4.Checked})
            ' PGOOD timeout and the seven waits: bits 7 and 0 to 6 of SCR2 (&H95).
            Assert.Equal({True, True, False, True, False, True, False, False},
                         { .CheckBox5.Checked, .CheckBox6.Checked, .CheckBox7.Checked, .CheckBox8.Checked,
                          .CheckBox9.Checked, .CheckBox10.Checked, .CheckBox11.Checked, .CheckBox12.Checked})
            ' Keep alive: bit 7 of B1DTV2, B2DTV2, B3DTV2 and L2DTV1.
            Assert.Equal({False, True, False, True},
                         { .CheckBox16.Checked, .CheckBox15.Checked, .CheckBox14.Checked, .CheckBox13.Checked})
        End With
        Assert.Equal({"A5", "DF", "20", "80", "7F", "80", "7F", "95"}, Texts())
    End Sub

    <Fact>
    Public Sub DvDtRewritesOnlyBits7And6OfB1DTV1()
        Dim dialog = OpenDialog("7F")
        Assert.Equal("2ns", dialog.ComboBox1.Text)
        For Each change In {"3 FF", "0 3F", "3 FF", "1 7F", "3 FF", "2 BF"}
            dialog.ComboBox1.SelectedIndex = CInt(change.Split(" "c)(0))
            Assert.Equal({change.Split(" "c)(1), "00", "00", "00", "00", "00", "00", "00"}, Texts())
        Next
        Forms.D3589.B1DTV1writeBox.Text = "5"
        dialog.ComboBox1.SelectedIndex = 0
        Assert.Equal("05", Forms.D3589.B1DTV1writeBox.Text)
        Forms.D3589.B1DTV1writeBox.Text = "a5"
        dialog.ComboBox1.SelectedIndex = 3
        Assert.Equal("E5", Forms.D3589.B1DTV1writeBox.Text)
    End Sub

    <Fact>
    Public Sub PgoodNotForcedLowWhileSlewingOwnsBit5OfItsDTV1()
        With OpenDialog()
            AssertOwnsBit(.CheckBox1, 0, &H20)
            AssertOwnsBit(.CheckBox2, 1, &H20)
            AssertOwnsBit(.CheckBox3, 2, &H20)
            AssertOwnsBit(.CheckBox4, 3, &H20)
        End With
    End Sub

    <Fact>
    Public Sub DisablePgoodTimeoutOwnsBit7OfSCR2()
        AssertOwnsBit(OpenDialog().CheckBox5, 7, &H80)
    End Sub

    <Fact>
    Public Sub DontWaitFor300mVOwnsBits0To6OfSCR2()
        With OpenDialog()
            AssertOwnsBit(.CheckBox6, 7, &H1)
            AssertOwnsBit(.CheckBox7, 7, &H2)
            AssertOwnsBit(.CheckBox8, 7, &H4)
            AssertOwnsBit(.CheckBox9, 7, &H8)
            AssertOwnsBit(.CheckBox10, 7, &H10)
            AssertOwnsBit(.CheckBox11, 7, &H20)
            AssertOwnsBit(.CheckBox12, 7, &H40)
        End With
    End Sub

    <Fact>
    Public Sub KeepAliveOwnsBit7OfB1B2B3DTV2AndL2DTV1()
        With OpenDialog()
            AssertOwnsBit(.CheckBox16, 4, &H80)
            AssertOwnsBit(.CheckBox15, 5, &H80)
            AssertOwnsBit(.CheckBox14, 6, &H80)
            ' L2DTV1 also holds the LDO2 PGOOD slew bit 5, which the helper sees kept.
            AssertOwnsBit(.CheckBox13, 3, &H80)
        End With
    End Sub

    <Fact>
    Public Sub OkHidesAndALaterShowKeepsTheControls()
        Dim dialog = OpenDialog()
        dialog.ComboBox1.SelectedIndex = 3
        ClickBox(dialog.CheckBox6)
        dialog.cmdOK.PerformClick()
        Assert.False(dialog.Visible)

        Forms.D3589.B1DTV1writeBox.Text = "00"
        Forms.D3589.SCR2writeBox.Text = "00"
        Forms.D3589.cmdAdvancedSettings.PerformClick()
        Application.DoEvents()
        Assert.Same(dialog, Forms.AdvancedSettingsForm)
        Assert.True(dialog.Visible)
        Assert.Equal("8ns", dialog.ComboBox1.Text)
        Assert.True(dialog.CheckBox6.Checked)
        Assert.Equal({"00", "00", "00", "00", "00", "00", "00", "00"}, Texts())
    End Sub
End Class
