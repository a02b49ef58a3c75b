''' <summary>
''' Both tabs' conversions, driven through the form's controls as a user sets them.
''' </summary>
<Collection("Forms")>
Public Class ConversionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test gets its own shown
    ''' form, and Dispose gets rid of it.
    ''' </summary>
    Private ReadOnly Form As New FormMain

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the units first and the measurement second, then reads the label as it stands after
    ''' both edits.
    ''' </summary>
    Private Function RF(ByVal Units As String, ByVal Measured As String) As String
        Form.TextBoxRFUnits.Text = Units
        Form.TextBoxRFMapMeasurement.Text = Measured
        Return Form.LabelRFScale.Text
    End Function

    Private Function LS(ByVal Scale As String) As String
        Form.TextBoxLSRFscale.Text = Scale
        Return Form.LabelLS.Text
    End Function

    <Fact>
    Public Sub KilometreMeasuredInCentimetresGivesTheRF()
        ' 1 km is 100000 cm, and 100000 / 4 = 25000.
        Assert.Equal("1:25000", RF("1", "4"))
    End Sub

    <Fact>
    Public Sub RFGivesTheLinearScaleInKilometres()
        ' 50000 cm is 0.5 km.
        Assert.Equal("1 cm = 0.5 km", LS("50000"))
    End Sub

    <Fact>
    Public Sub EachKindOfMapUnitGivesItsRF()
        Form.RadioButtonRFMiles.Checked = True
        Form.RadioButtonMeasuredIn.Checked = True
        ' A mile is 63360 inches, so 1 in on the map gives 1:63360.
        Assert.Equal("1:63360", RF("1", "1"))

        Form.RadioButtonMeasureCm.Checked = True
        Form.RadioButtonRFDegrees.Checked = True
        Form.ComboBoxRFLatitude.Text = "60"
        Assert.Equal("1:5566000", RF("1", "1"))
        Form.RadioButtonRFMinutes.Checked = True
        Form.ComboBoxRFLatitude.Text = "60"
        ' Minutes give a sixtieth of the degree result: 5566000 / 60 = 92766.67, which rounds to
        ' 92767.
        Assert.Equal("1:92767", RF("1", "1"))

        Form.RadioButtonRFOther.Checked = True
        Form.ComboBoxRFOther.Text = "Yard (English)"
        ' 1000 yards is 91440 cm.
        Assert.Equal("1:91440", RF("1000", "1"))
        Form.ComboBoxRFOther.Text = "Lieu metric (French)"
        ' 100000 × 4 cm puts this unit at 4 km.
        Assert.Equal("1:100000", RF("1", "4"))
    End Sub

    <Fact>
    Public Sub RoundingIsLeftOffWhenUnchecked()
        Form.RadioButtonRFMiles.Checked = True
        ' A mile is 160934.4 cm, and with rounding on, the decimal is dropped.
        Assert.Equal("1:160934", RF("1", "1"))
        Form.CheckBoxRoundRF.Checked = False
        Assert.Equal("1:160934.4", Form.LabelRFScale.Text)
    End Sub

    <Fact>
    Public Sub EmptyNonNumericOrZeroEntryLeavesTheBareRFAndThePrompt()
        ' Taken before any entry, so that the last check can show that an empty scale brings the
        ' prompt back even after a result was displayed.
        Dim Prompt As String = Form.LabelLS.Text
        Assert.Equal("1:", RF("", "4"))
        Assert.Equal("1:", RF("1", "abc"))
        Assert.Equal("1:", RF("1", "0"))
        Assert.Equal("1 cm = 0.5 km", LS("50000"))
        Assert.Equal(Prompt, LS(""))
    End Sub

    <Fact>
    Public Sub LinearScaleTakesItsUnitsAndDecimalPlaces()
        Form.RadioButtonLSIn.Checked = True
        Form.RadioButtonLSMiles.Checked = True
        Assert.Equal("1 in = 1 miles", LS("63360"))

        Form.RadioButtonLSCm.Checked = True
        Form.RadioButtonLSKm.Checked = True
        ' 12345 cm is 0.12345 km, shown at the default two places as 0.12, and changing the places
        ' control redraws the label at once.
        Assert.Equal("1 cm = 0.12 km", LS("12345"))
        Form.NumericUpDownLSRound.Value = 3
        Assert.Equal("1 cm = 0.123 km", Form.LabelLS.Text)
        Form.NumericUpDownLSRound.Value = 0
        Assert.Equal("1 cm = 0 km", Form.LabelLS.Text)

        Form.RadioButtonLSOther.Checked = True
        Form.ComboBoxLSOther.Text = "Yard (English)"
        ' 9144 cm is 91.44 m, which is 100 yards.
        Assert.Equal("1 cm = 100 Yard (English)", LS("9144"))
    End Sub

    <Fact>
    Public Sub EveryOtherUnitHasALength()
        Form.TextBoxLSRFscale.Text = "100000"
        Form.RadioButtonLSOther.Checked = True
        ' Every entry in the linear-scale list must give a length ending in its own name, and must
        ' also appear in the RF tab's list.
        For Each Unit As String In Form.ComboBoxLSOther.Items
            Form.ComboBoxLSOther.Text = Unit
            Assert.EndsWith(" " & Unit, Form.LabelLS.Text)
            Assert.Contains(Unit, Form.ComboBoxRFOther.Items.Cast(Of String))
        Next
    End Sub

    <Fact>
    Public Sub OtherOnTheLinearScaleTabLeavesTheRFTabsUnit()
        Assert.Equal("1:25000", RF("1", "4"))
        Form.RadioButtonLSOther.Checked = True
        ' Still kilometres: 100000 / 5 = 20000.
        Assert.Equal("1:20000", RF("1", "5"))
    End Sub

    <Fact>
    Public Sub SwitchingTheLinearScaleUnitRecalculates()
        Assert.Equal("1 cm = 0.5 km", LS("50000"))
        Form.RadioButtonLSOther.Checked = True
        Dim Alen As String = Form.LabelLS.Text
        ' The Other list starts on Alen (Danish), and the label must come back unchanged after a
        ' round trip through km.
        Assert.EndsWith(" Alen (Danish)", Alen)
        Form.RadioButtonLSKm.Checked = True
        Assert.Equal("1 cm = 0.5 km", Form.LabelLS.Text)
        Form.RadioButtonLSOther.Checked = True
        Assert.Equal(Alen, Form.LabelLS.Text)
    End Sub

    <Fact>
    Public Sub CopyButtonsPutTheResultsOnTheClipboard()
        RF("1", "4")
        Form.ButtonCopyShortRF.PerformClick()
        ' The short copy holds just the denominator, while the full copy keeps the 1: prefix.
        Assert.Equal("25000", Clipboard.GetText())
        Form.ButtonCopyFullRF.PerformClick()
        Assert.Equal("1:25000", Clipboard.GetText())

        Form.TabControl1.SelectedTab = Form.TabPage2
        LS("50000")
        Form.ButtonCopyLS.PerformClick()
        Assert.Equal("1 cm = 0.5 km", Clipboard.GetText())
    End Sub

End Class
