Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when it is cleared. Only the
    ''' checked case makes Km the sole true flag and disables the latitude and named-unit lists, but
    ''' the recompute below runs in either case.
    ''' </summary>
    Private Sub RadioButtonRFKm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFKm.CheckedChanged

        If RadioButtonRFKm.Checked = True Then
            Km = True
            Miles = False
            Minutes = False
            Degrees = False
            Other = False
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = False
        End If

        ConvertToRF()

    End Sub

    ''' <summary>
    ''' Unlike the Km handler, the recompute sits inside the If, so clearing this button does not
    ''' start a conversion from here.
    ''' </summary>
    Private Sub RadioButtonRFMiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFMiles.CheckedChanged

        If RadioButtonRFMiles.Checked = True Then
            Km = False
            Miles = True
            Minutes = False
            Degrees = False
            Other = False
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = False

            ConvertToRF()

        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and clearing; only checking makes Degrees the sole true flag and
    ''' enables the latitude list, because ConvertToRF scales a degree's ground length by latitude.
    ''' </summary>
    Private Sub RadioButtonRFDegrees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFDegrees.CheckedChanged
        'sets degree to true and resets the other values
        If RadioButtonRFDegrees.Checked Then
            Km = False
            Miles = False
            Minutes = False
            Degrees = True
            Other = False
            ' Resetting the latitude to "0" below raises the list's TextChanged handler, which
            ' also calls ConvertToRF when the text was not already "0", so one switch can
            ' recompute more than once.
            ComboBoxRFLatitude.Enabled = True
            ComboBoxRFOther.Enabled = False

            'enable choosing latitude
            ComboBoxRFLatitude.Text = "0"

        End If

        ' With latitude 0 the full equatorial degree is used; for example, 1 degree over 10 cm
        ' gives 11132000 / 10 = 1113200, shown as "1:1113200".
        ConvertToRF()

    End Sub

    ''' <summary>
    ''' Mirrors the Degrees handler but sets Minutes, which makes ConvertToRF divide the degree
    ''' length by 60; at latitude 0, one minute over 1 cm gives 11132000 / 60, about 185533.33.
    ''' </summary>
    Private Sub RadioButtonRFMinutes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFMinutes.CheckedChanged

        If RadioButtonRFMinutes.Checked Then
            Km = False
            Miles = False
            Minutes = True
            Degrees = False
            Other = False
            ComboBoxRFLatitude.Enabled = True
            ComboBoxRFOther.Enabled = False

            'enable choosing latitude
            ComboBoxRFLatitude.Text = "0"

        End If
        ConvertToRF()

    End Sub

    ''' <summary>
    ''' With Other set, ConvertToRF falls through to its Else branch and looks the named-unit list's
    ''' text up in OtherUnitLengths.
    ''' </summary>
    Private Sub RadioButtonRFOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFOther.CheckedChanged
        'Processes the Other Units radio button check box
        If RadioButtonRFOther.Checked Then
            Km = False
            Miles = False
            Minutes = False
            Degrees = False
            Other = True
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = True
            ' This default name must exist as a key in OtherUnitLengths. Its 0.6277 m is 62.77 cm,
            ' so 1 unit over 1 cm gives about "1:62.77" with rounding off.
            ComboBoxRFOther.Text = "Alen (Danish)"
        End If


        ConvertToRF()
    End Sub

    Private Sub ButtonCloseRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseRF.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only a pick from the list is handled here, so typing a name without choosing an item does
    ''' not recompute.
    ''' </summary>
    Private Sub ComboBoxRFOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRFOther.SelectedIndexChanged
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Recomputes on every keystroke; partial entries such as "" or "-" fail IsNumeric in
    ''' ConvertToRF and leave just "1:".
    ''' </summary>
    Private Sub TextBoxRFUnits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRFUnits.TextChanged
        ConvertToRF()
    End Sub

    Private Sub ButtonCopyShortRF_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonCopyShortRF.KeyPress

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Same per-keystroke recompute for the distance measured on the map, which becomes the divisor
    ''' of the RF.
    ''' </summary>
    Private Sub TextBoxRFMapMeasurement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRFMapMeasurement.TextChanged
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Switching between cm and inches changes the measured-distance multiplier in ConvertToRF from
    ''' 2.54 to 1 or back.
    ''' </summary>
    Private Sub RadioButtonMeasureCm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMeasureCm.CheckedChanged
        ConvertToRF()
    End Sub

    Private Sub RadioButtonMeasuredIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMeasuredIn.CheckedChanged
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Copies only the number after the ratio prefix.
    ''' </summary>
    Private Sub ButtonCopyShortRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyShortRF.Click

        Dim TempString As String

        ' Mid from position 3 drops the leading "1:", so "1:50000" is copied as "50000".
        TempString = Mid(LabelRFScale.Text, 3)
        ' Passing True asks the clipboard to keep the data after the application exits.
        Clipboard.SetDataObject(TempString, True)
    End Sub

    ''' <summary>
    ''' Copies the whole ratio, prefix included, for example "1:50000".
    ''' </summary>
    Private Sub ButtonCopyFullRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyFullRF.Click
        Dim TempString As String = LabelRFScale.Text
        Clipboard.SetDataObject(TempString, True)
    End Sub

    ''' <summary>
    ''' Handles both typed text and list picks. ConvertToRF reads this text with Val, so text that
    ''' does not start with a number counts as latitude 0.
    ''' </summary>
    Private Sub ComboBoxRFLatitude_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRFLatitude.TextChanged, ComboBoxRFLatitude.SelectedIndexChanged
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Toggling rounding recomputes so the label switches between the whole number and the
    ''' full-precision result.
    ''' </summary>
    Private Sub CheckBoxRoundRF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRoundRF.CheckedChanged
        ConvertToRF()
    End Sub

    Private Sub TextBoxLSRFscale_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLSRFscale.KeyPress

    End Sub

    ''' <summary>
    ''' Recomputes the worded scale on every keystroke; a non-numeric entry shows the prompt
    ''' instead.
    ''' </summary>
    Private Sub TextBoxLSRFscale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxLSRFscale.TextChanged
        ConvertToLS()
    End Sub

    Private Sub ButtonLSClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLSClose.Click
        Me.Close()
    End Sub

    Private Sub RadioButtonLSOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSOther.CheckedChanged
        ' Only the checked case enables the list; clearing the button leaves it to the Miles or Km
        ' handler to disable it.
        If RadioButtonLSOther.Checked Then
            ComboBoxLSOther.Enabled = True
            ' This sets the default unit; the conversion below runs even when it was already chosen.
            ComboBoxLSOther.Text = "Alen (Danish)"
        End If
        ConvertToLS()
    End Sub

    ''' <summary>
    ''' Fires on both checking and clearing, so the list is disabled whenever Miles changes state;
    ''' the Other handler re-enables it when Other is the one checked.
    ''' </summary>
    Private Sub RadioButtonLSMiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSMiles.CheckedChanged
        ComboBoxLSOther.Enabled = False
        ConvertToLS()
    End Sub

    ''' <summary>
    ''' Km is also the default in ConvertToLS when neither Miles nor Other is checked.
    ''' </summary>
    Private Sub RadioButtonLSKm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSKm.CheckedChanged
        ComboBoxLSOther.Enabled = False
        ConvertToLS()
    End Sub

    ''' <summary>
    ''' A newly picked named unit changes both the divisor and the unit name printed in the
    ''' sentence.
    ''' </summary>
    Private Sub ComboBoxLSOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLSOther.SelectedIndexChanged
        ConvertToLS()
    End Sub

    ''' <summary>
    ''' The up-down value is the number of decimals the worded-scale result is rounded to.
    ''' </summary>
    Private Sub NumericUpDownLSRound_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLSRound.ValueChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    ''' <summary>
    ''' The empty-text guard skips recomputing, so the prompt or last result stays as it is;
    ''' non-empty but non-numeric text still recomputes and shows the prompt.
    ''' </summary>
    Private Sub RadioButtonLSCm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSCm.CheckedChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    Private Sub RadioButtonLSIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSIn.CheckedChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    ''' <summary>
    ''' Copies whatever the label holds, which is the prompt text when the entry is not a number.
    ''' </summary>
    Private Sub ButtonCopyLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyLS.Click
        Dim TempString As String = LabelLS.Text
        Clipboard.SetDataObject(TempString, True)
    End Sub


    ''' <summary>
    ''' Shows the About box modally through the default form instance that My.Forms provides.
    ''' </summary>
    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        My.Forms.AboutBox1.ShowDialog()

    End Sub

    Private Sub ButtonAboutRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAboutRF.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Help.ShowHelp opens the help file or URL stored in the help provider's HelpNamespace.
    ''' </summary>
    Private Sub ButtonhelpLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonhelpLS.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    ''' <summary>
    ''' Length in metres of each unit in the Other lists of both tabs.
    ''' </summary>
    Private Shared ReadOnly OtherUnitLengths As New Dictionary(Of String, Double) From {
        {"Akt (Roman)", 35.48},
        {"Alen (Danish)", 0.6277},
        {"Aln (Swedish)", 0.5938},
        {"Archine (Estonian)", 0.7112},
        {"Arpen(t) (French)", 58.47},
        {"Arshin (Russian)", 0.7112},
        {"Aune (Belgian)", 1},
        {"Aune (French)", 1.188},
        {"Aune (Jersey)", 1.143},
        {"Banska Milja (Croatian)", 7585.9},
        {"Bolt (UK)", 36.576},
        {"Braca (Portuguese)", 2.2},
        {"Brasse (French)", 1.624},
        {"Braza (Argentinian)", 1.732},
        {"Bu (Chinese)", 1.6667},
        {"Cable (Dutch)", 225},
        {"Cable (English)", 185.3184},
        {"Cable (short)", 182.88},
        {"Cable (Swedish)", 185.2},
        {"Cable or kabellaengde (Dutch)", 185.2},
        {"Centimetre", 0.01},
        {"Chain (Gunter's or surveyor's used in UK)", 20.1168},
        {"Chain (Ramsden's or engineer's used in US)", 30.48},
        {"Check (Hong Kong)", 0.371475},
        {"Cho (Japanese)", 109.09},
        {"Coss (Indian)", 1828.8},
        {"Crosa (Indian)", 1828.8},
        {"Decimpeda (Roman)", 2.957},
        {"Dhanush (Indian)", 1.8288},
        {"El (Dutch)", 1},
        {"Ell (Jersey)", 1.143},
        {"Ell (Russian)", 0.7112},
        {"Elle (Latvian)", 0.5373},
        {"Elle (Swiss)", 0.6},
        {"Estadio (old Portuguese)", 258},
        {"Estado (old Castilian)", 1.95},
        {"Fall (Scottish)", 5.6388},
        {"Famn (Swedish)", 1.7814},
        {"Fathom (English)", 1.8288},
        {"Fathom or favn (Dutch)", 1.8831},
        {"Fjardingsvag (Swedish)", 2672},
        {"Fod or foot (Danish)", 0.31385},
        {"Foot (Cape)", 0.3148561},
        {"Foot (Clarke's)", 0.3047973},
        {"Foot (English)", 0.3048},
        {"Foot (Russian)", 0.3048},
        {"Foot (US Survey)", 0.3048006},
        {"Furlong", 201.168},
        {"Fuss (old German)", 0.31385},
        {"Fuss (Russian)", 0.3048},
        {"Fusz (Austrian)", 0.3161},
        {"Fut (Russian)", 0.3048},
        {"Gavyuti (Indian)", 3657.6},
        {"Ghalva (Arab or Persian)", 230.4},
        {"Guz (Arabian)", 0.635},
        {"Guz (Benglai)", 0.9144},
        {"Guz (Bombay)", 0.6858},
        {"Guz (Madrasi)", 0.8382},
        {"Hasta (Indian)", 0.4572},
        {"Hiro (Japanese)", 1.8182},
        {"Inch (English)", 0.0254},
        {"Jo (Japanese)", 3.0303},
        {"Ken (Japanese)", 1.8182},
        {"Ken (Thai)", 0.5},
        {"Kette (German)", 18.83},
        {"Kilometre", 1000},
        {"Klafter (Austrian)", 1.8965},
        {"Klafter (Swiss)", 1.8},
        {"Kup (Thai)", 0.25},
        {"Latro (Czech)", 1.778},
        {"League (Canadian)", 4828},
        {"League (Danish)", 7532.5},
        {"League (Devonshire)", 4828},
        {"League (English)", 4828.032},
        {"League (Roman)", 2222},
        {"League (sea)", 5556},
        {"League (US statute)", 4828.042},
        {"Legua (Spanish or Portuguese)", 5572.7},
        {"Li (Chinese)", 500},
        {"Lieu commune (French)", 4452},
        {"Lieu de poste (French)", 3898},
        {"Lieu de terre  (French)", 4444.4},
        {"Lieu kilometrique (French)", 4000},
        {"Lieu marine (French)", 5556},
        {"Lieu metric (French)", 4000},
        {"Link (Gunter's or surveyor's)", 0.201168},
        {"Link (Ramsden's or surveyor's)", 0.3048},
        {"Loket (Czech)", 0.5927},
        {"Meile (Danish)", 7532.5},
        {"Miglio (Roman)", 1479},
        {"Mil (Hebrew)", 960},
        {"Mil (Swedish)", 10000},
        {"Mile (Admiralty)", 1853.184},
        {"Mile (Arab)", 1925},
        {"Mile (Austrian post)", 7585.9},
        {"Mile (Croatian)", 10431.5},
        {"Mile (Danish)", 7532.5},
        {"Mile (data)", 1828.8},
        {"Mile (English old)", 1524},
        {"Mile (geographical old Danish and German)", 7420.44},
        {"Mile (Geographical)", 1855.3248},
        {"Mile (Greek old)", 1480},
        {"Mile (Hungarian)", 8353.6},
        {"Mile (Irish)", 2048.26},
        {"Mile (Italian)", 1852},
        {"Mile (metric)", 1500},
        {"Mile (nautical old US)", 1853.248},
        {"Mile (Nautical)", 1852},
        {"Mile (Norwegian)", 11295},
        {"Mile (Prussian)", 7532.5},
        {"Mile (Roman)", 1479},
        {"Mile (Russian)", 7467.6},
        {"Mile (Scottish)", 1814.2},
        {"Mile (statute modern)", 1609.344},
        {"Mile (Swedish)", 10688.54},
        {"Mile (telegraph)", 1855.3},
        {"Milha (Portuguese)", 2087.3},
        {"Milla (Castillian)", 1392.7},
        {"Millarium (Roman)", 1479},
        {"Module (French)", 1},
        {"Orgye (or pace Arab)", 1.85},
        {"Pace (English)", 0.762},
        {"Pace (Roman)", 1.479},
        {"Palm (Dutch)", 0.1},
        {"Palmo (Portuguese)", 0.22},
        {"Palmo (Spanish)", 0.2089},
        {"Pasa (Spanish or Portuguese)", 1.393},
        {"Pe (Portuguese)", 0.33},
        {"Pecheus (Greek)", 0.4624},
        {"Perch (English)", 5.0292},
        {"Perch (Irish)", 6.4008},
        {"Perche (French)", 5.847},
        {"Persakh (Iranian)", 6240},
        {"Pic (Cyprian)", 0.6096},
        {"Pie (Roman)", 0.2957},
        {"Pie (Spanish or Portuguese)", 0.2786},
        {"Pie (Spanish)", 0.2786},
        {"Pied (Canadian)", 0.3248},
        {"Pied (French)", 0.3333},
        {"Pied du Roi (French)", 0.3248},
        {"Pik (Egyptian)", 0.58},
        {"Pole (English)", 5.0292},
        {"Pu (Chinese)", 1.6667},
        {"Qasab (Arab or Persian)", 3.55},
        {"Qmiil (Danish)", 1883},
        {"Ri (Japanese)", 3927.27},
        {"Rod (English)", 5.0292},
        {"Rode (Danish)", 3.1385},
        {"Roede (Dutch)", 10},
        {"Rood (Cape)", 3.7783},
        {"Rope (English)", 6.096},
        {"Ruthe (old German)", 3.7662},
        {"Sachin or sagene (Russian)", 2.1336},
        {"Sazhen (Russian Makhovaya)", 1.76},
        {"Sazhen (Russian)", 2.1336},
        {"Seir (Arab)", 1.9},
        {"Sen (Thai)", 40},
        {"Shackles (UK)", 27.432},
        {"Shaku (Japanese)", 0.30303},
        {"Skein (UK)", 109.728},
        {"Stade (Roman)", 184.8},
        {"Stadium Attic (old Greek)", 185},
        {"Stadium Olympic (old Greek)", 192.27},
        {"Stadium Ptolemy (old Greek)", 222.6},
        {"Stang (old Swedish)", 4.9486},
        {"Steg (Swedish)", 0.7422},
        {"Stenkast (Swedish)", 50},
        {"Stopa (Polish)", 0.288},
        {"Stunde (Swiss)", 4800},
        {"Sun (Chinese)", 0.0333},
        {"Thousand of Origium (old Greek)", 1850},
        {"Toise (French)", 1.949},
        {"Trabucco (old Italian)", 3.0827},
        {"Var (Chilean)", 0.836},
        {"Vara (Argentinian)", 0.866},
        {"Vara (Mexican)", 0.838},
        {"Vara (Portuguese)", 1.1},
        {"Vara (Texas)", 0.8467},
        {"Verst (Russian mezhevaya)", 2133.6},
        {"Verst (Russian)", 1066.8},
        {"Wa (Thai)", 2},
        {"Yard (English)", 0.9144},
        {"Yin (Chinese)", 33.33},
        {"Yodjana (Indian)", 14630.4},
        {"Zhang (Chinese)", 3.333},
        {"Zoll (Russian)", 0.0254}}

    ''' <summary>
    ''' Works out the RF from the map units and the distance measured for them. An entry that is
    ''' not a number, or a zero distance, leaves just "1:".
    ''' </summary>
    Private Sub ConvertToRF()
        ' Multiplier that puts the measured map distance in cm: 1 for centimetres and 2.54 for
        ' inches, so numerator and denominator share a unit and the RF has none.
        Dim MeasuredCm As Double = 1
        Dim OtherMetres As Double

        If RadioButtonMeasuredIn.Checked Then MeasuredCm = 2.54

        'centimetres in one map unit
        If Km Then
            ' RFConversionFactor is one map unit in cm; 5 km over 10 cm gives 5 × 100000 / 10 =
            ' 50000.
            RFConversionFactor = 100000
        ElseIf Miles Then
            ' One mile is 160934.4 cm; 1 mile over 2 in gives 160934.4 / (2 × 2.54) = 31680.
            RFConversionFactor = 160934.4
        ElseIf Degrees Or Minutes Then
            'a degree along the parallel of the chosen latitude; a minute is a sixtieth of it
            RFConversionFactor = 11132000 * Math.Cos(Val(ComboBoxRFLatitude.Text) * Math.PI / 180)
            If Minutes Then RFConversionFactor = RFConversionFactor / 60
        Else
            ' A name missing from the table leaves OtherMetres at 0, so the factor is 0 and the
            ' zero check below leaves "1:". This branch also runs whenever no flag is true, as
            ' before any unit button has been checked.
            OtherUnitLengths.TryGetValue(ComboBoxRFOther.Text, OtherMetres)
            RFConversionFactor = OtherMetres * 100
        End If

        ' Set first so that every path that skips the calculation still shows the bare prefix.
        LabelRFScale.Text = "1:"
        ' And evaluates both tests, and both texts must parse as numbers before CDbl is used.
        If IsNumeric(TextBoxRFUnits.Text) And IsNumeric(TextBoxRFMapMeasurement.Text) Then
            RFUnits = CDbl(TextBoxRFUnits.Text)
            RFMapDistance = CDbl(TextBoxRFMapMeasurement.Text)
            ' Stops division by zero from a zero distance or an unknown named unit; negative
            ' entries pass and give a negative RF.
            If RFMapDistance <> 0 And RFConversionFactor <> 0 Then
                RFResult = RFUnits * RFConversionFactor / (RFMapDistance * MeasuredCm)
                ' Math.Round without a digit count rounds halves to even, so 2.5 becomes 2 and 3.5
                ' becomes 4.
                If CheckBoxRoundRF.Checked Then RFResult = Math.Round(RFResult)
                ' Without rounding, CStr can show a long fractional part, such as the 185533.33…
                ' of the minutes case.
                LabelRFScale.Text = "1:" & CStr(RFResult)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works out how many map units one measured cm or inch stands for at the RF typed. An entry
    ''' that is not a number brings back the prompt.
    ''' </summary>
    Private Sub ConvertToLS()
        ' Names for the sentence default to cm and km and are replaced only when inches, Miles or
        ' Other is checked.
        Dim MeasuredName As String = "cm"
        Dim MapName As String = "km"
        Dim OtherMetres As Double

        ' LSMeasuredUnits is centimetres per measured unit: 1 for cm, or 2.54 when inches are
        ' checked.
        LSMeasuredUnits = 1
        If RadioButtonLSIn.Checked Then
            LSMeasuredUnits = 2.54
            MeasuredName = "in"
        End If

        'centimetres in one map unit
        LSMapUnits = 100000
        ' LSMapUnits holds one map unit in cm; the km value set just above stays unless Miles or
        ' Other is checked.
        If RadioButtonLSMiles.Checked Then
            LSMapUnits = 160934.4
            MapName = "miles"
        ElseIf RadioButtonLSOther.Checked Then
            ' An unknown name leaves OtherMetres at 0, which makes the guard below show the
            ' prompt.
            OtherUnitLengths.TryGetValue(ComboBoxLSOther.Text, OtherMetres)
            LSMapUnits = OtherMetres * 100
            ' The unit's table key, such as "Alen (Danish)", is printed in the result sentence.
            MapName = ComboBoxLSOther.Text
        End If

        ' Both tests run because And does not short-circuit; the nonzero check prevents dividing
        ' by an unknown named unit.
        If IsNumeric(TextBoxLSRFscale.Text) And LSMapUnits <> 0 Then
            LSScale = CDbl(TextBoxLSRFscale.Text)
            ' Centimetres per measured unit divided by centimetres per map unit gives map units
            ' per measured unit. At 50000 with cm and km: 50000 × 1 / 100000 = 0.5, so "1 cm = 0.5
            ' km". At 63360 with inches and miles: 63360 × 2.54 / 160934.4 = 1.
            LSConversionFactor = LSMeasuredUnits / LSMapUnits
            ' Math.Round accepts only 0 to 15 decimals, so the up-down's range must stay within
            ' that; halves round to even.
            LSResult = Math.Round(LSScale * LSConversionFactor, CInt(NumericUpDownLSRound.Value))
            LabelLS.Text = "1 " & MeasuredName & " = " & CStr(LSResult) & " " & MapName
        Else
            ' Shown for empty or non-numeric entries and for named units missing from the table.
            LabelLS.Text = "Enter a representative fraction without the  ""1:"""
        End If
    End Sub

End Class
