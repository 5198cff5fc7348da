''' <summary>
''' Holds ten parallel tables of data for ten bodies and fills two side-by-side columns of Form1
''' from them, then shows a rounded ratio between the two chosen bodies. SelectPlanet1 and
''' SelectPlanet2 each read their combo box's SelectedIndex, write unit-suffixed text into that
''' column's boxes, and copy mass, diameter, surface and volume into the shared Temp fields: _d1 for
''' the first side and _d2 for the second. Both selectors finish by calling Iz4isli, which runs the
''' COMPUTATION routine for each checked radio button. Each routine divides its Temp pair and names
''' the larger body first. FormatText is called partway through each case to turn the raw year
''' quotient into a labelled four-decimal string, using the prefix left in Unitname4. Nearly every
''' value is kept as a string and is converted implicitly whenever arithmetic is done on it.
''' </summary>
Module planets
    ''' <summary>
    ''' Masses in kg, one per body. The digit n in every table name below matches SelectedIndex n-1
    ''' in both Select Case blocks. The numeric literals are stored as String by implicit conversion
    ''' and are converted back to Double wherever they are divided, so each must stay parseable as a
    ''' number.
    ''' </summary>
    Public Planet1 As String = 3.3021E+23
    Public Planet2 As String = 4.8685E+24
    Public Planet3 As String = 5.98E+24
    Public Planet4 As String = 6.4185E+23
    Public Planet5 As String = 1.899E+27
    Public Planet6 As String = 5.6846E+26
    Public Planet7 As String = 8.6832E+25
    Public Planet8 As String = 1.0243E+26
    Public Planet9 As String = 1.25E+22
    Public Planet10 As String = 5.98E+24
    ''' <summary>
    ''' Diameters in km, matching the Unitname2 suffix. They are copied into the Temp2 pair for the
    ''' diameter ratio in COMPUTATION2.
    ''' </summary>
    Public Planet1_d As String = 4878
    Public Planet2_d As String = 12104
    Public Planet3_d As String = 12756
    Public Planet4_d As String = 6790
    Public Planet5_d As String = 142800
    Public Planet6_d As String = 120536
    Public Planet7_d As String = 51118
    Public Planet8_d As String = 49528
    Public Planet9_d As String = 2274
    Public Planet10_d As String = 51024
    ''' <summary>
    ''' Surface gravity, shown with a " g" suffix. Entry 3 is 1, so the other values read relative
    ''' to that body. They are displayed but never used in a ratio.
    ''' </summary>
    Public Plan1_g As String = 0.38
    Public Plan2_g As String = 0.91
    Public Plan3_g As String = 1
    Public Plan4_g As String = 0.38
    Public Plan5_g As String = 2.54
    Public Plan6_g As String = 1.08
    Public Plan7_g As String = 0.91
    Public Plan8_g As String = 1.19
    Public Plan9_g As String = 0.08
    Public Plan10_g As String = 1
    ''' <summary>
    ''' Orbital periods. Every year value shown is Operiodn / Operiod3, so entry 3 acts as the unit.
    ''' The raw period also becomes the prefix that FormatText puts before the quotient.
    ''' </summary>
    Public Operiod1 As String = 87.9
    Public Operiod2 As String = 224.7
    Public Operiod3 As String = 365.2
    Public Operiod4 As String = 686.9
    Public Operiod5 As String = 4335.3
    Public Operiod6 As String = 10757.7
    Public Operiod7 As String = 30708.1
    Public Operiod8 As String = 60224.9
    Public Operiod9 As String = 90613.3
    Public Operiod10 As String = 1314000
    ''' <summary>
    ''' Rotation periods in seconds, split into hours, minutes and seconds with \ 3600 and \ 60 in
    ''' the Select Case blocks. Entry 3 gives 86400, shown as 24:0:0.
    ''' </summary>
    Public RotationP1 As String = 558316800
    Public RotationP2 As String = 20995200
    Public RotationP3 As String = 86400
    Public RotationP4 As String = 88560
    Public RotationP5 As String = 34920
    Public RotationP6 As String = 38052
    Public RotationP7 As String = 62100
    Public RotationP8 As String = 58140
    Public RotationP9 As String = 550800
    Public RotationP10 As String = 36000
    ''' <summary>
    ''' Volumes, shown with a cubic-km suffix and copied into the Temp4 pair for COMPUTATION4.
    ''' </summary>
    Public PlanVolume1 As String = 60830000000
    Public PlanVolume2 As String = 9.28E+11
    Public PlanVolume3 As String = 1083000000000
    Public PlanVolume4 As String = 163180000000
    Public PlanVolume5 As String = 1.4313E+15
    Public PlanVolume6 As String = 827130000000000
    Public PlanVolume7 As String = 68330000000000
    Public PlanVolume8 As String = 6.254E+13
    Public PlanVolume9 As String = 6.39E+09
    Public PlanVolume10 As String = 69551000000000
    ''' <summary>
    ''' Surface areas, shown with a square-km suffix and copied into the Temp3 pair for
    ''' COMPUTATION3.
    ''' </summary>
    Public Surface1 As String = 74800000
    Public Surface2 As String = 4.6E+08
    Public Surface3 As String = 510072000
    Public Surface4 As String = 144798500
    Public Surface5 As String = 61419000000
    Public Surface6 As String = 4.27E+10
    Public Surface7 As String = 8.1156E+09
    Public Surface8 As String = 7618300000
    Public Surface9 As String = 16650000
    Public Surface10 As String = 8178733701
    ''' <summary>
    ''' Equator speeds, shown with a km/h suffix and used nowhere else.
    ''' </summary>
    Public EquatorSpeed1 As String = 10.892
    Public EquatorSpeed2 As String = 6.52
    Public EquatorSpeed3 As String = 1674.4
    Public EquatorSpeed4 As String = 868.22
    Public EquatorSpeed5 As String = 45300
    Public EquatorSpeed6 As String = 35500
    Public EquatorSpeed7 As String = 9320
    Public EquatorSpeed8 As String = 9660
    Public EquatorSpeed9 As String = 47.18
    Public EquatorSpeed10 As String = 16029
    ''' <summary>
    ''' Moon counts are Double, unlike the other tables. Assigning one to a Text property converts
    ''' it to text, so index 4 shows 63.
    ''' </summary>
    Public Moon1 As Double = 0
    Public Moon2 As Double = 0
    Public Moon3 As Double = 1
    Public Moon4 As Double = 2
    Public Moon5 As Double = 63
    Public Moon6 As Double = 34
    Public Moon7 As Double = 27
    Public Moon8 As Double = 13
    Public Moon9 As Double = 3
    Public Moon10 As Double = 10
    ''' <summary>
    ''' Operands of the four ratios. TempN_d1 is written only by SelectPlanet1 and TempN_d2 only by
    ''' SelectPlanet2, where N is 1 for mass, 2 for diameter, 3 for surface and 4 for volume. A
    ''' ratio reflects both chosen bodies only after each selector has run at least once.
    ''' </summary>
    Public Temp1_d1 As String
    Public Temp1_d2 As String
    Public Temp2_d1 As String
    Public Temp2_d2 As String
    Public Temp3_d1 As String
    Public Temp3_d2 As String
    Public Temp4_d1 As String
    Public Temp4_d2 As String
    ''' <summary>
    ''' Declared Integer, so each quotient assigned here is rounded to the nearest whole number,
    ''' with ties going to even. All four COMPUTATION routines share it, and each overwrites it.
    ''' </summary>
    Public Ress_p As Integer
    ''' <summary>
    ''' Scratch copies of the two year boxes' text, read back by FormatText before it reformats
    ''' them.
    ''' </summary>
    Public DecimalNumber1 As String
    Public DecimalNumber2 As String
    ''' <summary>
    ''' Unit suffixes, reset at the start of each selector. Unitname4 does double duty: it first
    ''' holds the rotation suffix, then each case overwrites it with the period prefix that
    ''' FormatText reads.
    ''' </summary>
    Public Unitname1 As String
    Public Unitname2 As String
    Public Unitname3 As String
    Public Unitname4 As String
    Public Unitname5 As String
    Public Unitname6 As String
    Public Unitname7 As String
    ''' <summary>
    ''' Shared strings that each case recomputes in full before it builds its rotation text.
    ''' </summary>
    Public Sec As String
    Public Min As String
    Public Hrs As String

    ''' <summary>
    ''' Compares the two chosen masses in the Temp1 pair, writing the larger body's name to Res_d1
    ''' and "ratio X smaller body" to Res_d. The first three lines assume the first body is larger.
    ''' The If re-divides the unrounded operands instead of testing Ress_p: Ress_p is already
    ''' rounded, so a quotient such as 0.6 would read as 1 and skip the swap.
    ''' </summary>
    Public Function COMPUTATION1() As Integer
        ' Equal masses, as with Planet3 and Planet10 (both 5.98E+24), give exactly 1, which is not
        ' below 1. No swap happens, and the text reads "1 X" followed by the second body's name.
        Ress_p = Temp1_d1 / Temp1_d2
        Form1.Res_d1.Text = Form1.planet_1.Text
        Form1.Res_d.Text = Ress_p & " X " & Form1.planet_2.Text
        ' A quotient below 1 means the first planet is the smaller one. The division is then
        ' inverted and the names swapped, so the larger planet is named first. With Mars first
        ' and Earth second, 0.107 becomes 9, with Earth named first.
        If Temp1_d1 / Temp1_d2 < 1 Then
            ' With a nonzero quotient below 1 the reciprocal is above 1 before rounding, so the
            ' ratio shown is never below 1 after a swap.
            Ress_p = Temp1_d2 / Temp1_d1
            Form1.Res_d1.Text = Form1.planet_2.Text
            Form1.Res_d.Text = Ress_p & " X " & Form1.planet_1.Text
        End If
    End Function
    ''' <summary>
    ''' Same pattern as COMPUTATION1, applied to diameters in the Temp2 pair, but the results go to
    ''' Label6 and Label8. With Planet3_d first and Planet5_d second, 12756 / 142800 ≈ 0.089 rounds
    ''' to 0. The If then inverts this to 142800 / 12756 ≈ 11.19, shown as 11 with the second body
    ''' named first.
    ''' </summary>
    Public Function COMPUTATION2() As Integer
        Ress_p = Temp2_d1 / Temp2_d2
        Form1.Label6.Text = Form1.planet_1.Text
        Form1.Label8.Text = Ress_p & " X " & Form1.planet_2.Text
        If Temp2_d1 / Temp2_d2 < 1 Then
            Ress_p = Temp2_d2 / Temp2_d1
            Form1.Label6.Text = Form1.planet_2.Text
            Form1.Label8.Text = Ress_p & " X " & Form1.planet_1.Text
        End If
    End Function
    ''' <summary>
    ''' Surface ratio from the Temp3 pair. It writes to the same Label6 and Label8 as COMPUTATION2,
    ''' so whichever of the two runs last owns those labels. Surface3 over Surface4 is 510072000 /
    ''' 144798500 ≈ 3.52, which is not below 1, so there is no swap and the rounded 4 is shown.
    ''' </summary>
    Public Function COMPUTATION3() As Integer
        Ress_p = Temp3_d1 / Temp3_d2
        Form1.Label6.Text = Form1.planet_1.Text
        Form1.Label8.Text = Ress_p & " X " & Form1.planet_2.Text
        If Temp3_d1 / Temp3_d2 < 1 Then
            Ress_p = Temp3_d2 / Temp3_d1
            Form1.Label6.Text = Form1.planet_2.Text
            Form1.Label8.Text = Ress_p & " X " & Form1.planet_1.Text
        End If
    End Function
    ''' <summary>
    ''' Volume ratio from the Temp4 pair, sharing Res_d1 and Res_d with COMPUTATION1. PlanVolume5
    ''' over PlanVolume3 is 1.4313E+15 / 1083000000000 ≈ 1321.6, shown as 1322 after rounding.
    ''' </summary>
    Public Function COMPUTATION4() As Integer
        Ress_p = Temp4_d1 / Temp4_d2
        Form1.Res_d1.Text = Form1.planet_1.Text
        Form1.Res_d.Text = Ress_p & " X " & Form1.planet_2.Text
        If Temp4_d1 / Temp4_d2 < 1 Then
            Ress_p = Temp4_d2 / Temp4_d1
            Form1.Res_d1.Text = Form1.planet_2.Text
            Form1.Res_d.Text = Ress_p & " X " & Form1.planet_1.Text
        End If
    End Function
    ''' <summary>
    ''' Fills the first column from the body chosen in planet_1, stores that body's values in the
    ''' _d1 halves, then recomputes the ratios. If SelectedIndex matches no case, such as -1 with
    ''' nothing chosen, no box or Temp field changes, but Iz4isli still runs with the earlier
    ''' operands.
    ''' </summary>
    Public Function SelectPlanet1() As Integer
        Form1.ToolStripStatusLabel1.Text = Form1.planet_1.Text & " -"
        ' The suffixes are reset on every call because the previous call left Unitname4 holding a
        ' period prefix instead of the rotation suffix.
        Unitname1 = " kg"
        Unitname2 = " km"
        Unitname3 = " g"
        Unitname4 = " час:мин:сек"
        Unitname5 = " кв. км"
        Unitname6 = " куб. км"
        Unitname7 = " км/ч"
        Select Case Form1.planet_1.SelectedIndex
            Case 0
                Form1.txtMass1.Text = Planet1 + Unitname1
                Form1.txtDiameter1.Text = Planet1_d + Unitname2
                Form1.txtGravity1.Text = Plan1_g + Unitname3
                ' Both strings are converted to Double for the division, and the raw quotient is
                ' written here only so FormatText can read it back. For index 0 this is 87.9 /
                ' 365.2 ≈ 0.24069.
                Form1.txtYear1.Text = Operiod1 / Operiod3
                ' The seconds are split by integer division: 558316800 \ 3600 = 155088 hours,
                ' leaving 0 minutes and 0 seconds. Minutes and seconds are not zero-padded.
                Hrs = RotationP1 \ 3600
                Min = (RotationP1 - (Hrs * 3600)) \ 60
                Sec = RotationP1 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface1 + Unitname5
                Form1.txtVolume1.Text = PlanVolume1 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed1 + Unitname7
                Form1.txtSmoon1.Text = Moon1
                ' Replaces the rotation suffix with "87.9 = ", since String + String concatenates
                ' here. This must come after the rotation text above, which needs the old suffix,
                ' and before FormatText, which reads the new prefix.
                Unitname4 = Operiod1 + " = "
                ' Turns the 0.24069 in txtYear1 into "87.9 = 0.2407" followed by the year suffix.
                Call FormatText()
                ' Operands for the four ratios. Iz4isli at the end of the method depends on these
                ' being set first.
                Temp3_d1 = Surface1
                Temp2_d1 = Planet1_d
                Temp1_d1 = Planet1
                Temp4_d1 = PlanVolume1
            Case 1
                Form1.txtMass1.Text = Planet2 + Unitname1
                Form1.txtDiameter1.Text = Planet2_d + Unitname2
                Form1.txtGravity1.Text = Plan2_g + Unitname3
                Form1.txtYear1.Text = Operiod2 / Operiod3
                Hrs = RotationP2 \ 3600
                Min = (RotationP2 - (Hrs * 3600)) \ 60
                Sec = RotationP2 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface2 + Unitname5
                Form1.txtVolume1.Text = PlanVolume2 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed2 + Unitname7
                Form1.txtSmoon1.Text = Moon2
                Unitname4 = Operiod2 + " = "
                Call FormatText()
                Temp3_d1 = Surface2
                Temp2_d1 = Planet2_d
                Temp1_d1 = Planet2
                Temp4_d1 = PlanVolume2
            Case 2
                Form1.txtMass1.Text = Planet3 + Unitname1
                Form1.txtDiameter1.Text = Planet3_d + Unitname2
                Form1.txtGravity1.Text = Plan3_g + Unitname3
                Form1.txtYear1.Text = Operiod3 / Operiod3
                Hrs = RotationP3 \ 3600
                Min = (RotationP3 - (Hrs * 3600)) \ 60
                Sec = RotationP3 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface3 + Unitname5
                Form1.txtVolume1.Text = PlanVolume3 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed3 + Unitname7
                Form1.txtSmoon1.Text = Moon3
                Unitname4 = Operiod3 + " = "
                Call FormatText()
                Temp3_d1 = Surface3
                Temp2_d1 = Planet3_d
                Temp1_d1 = Planet3
                Temp4_d1 = PlanVolume3
            Case 3
                Form1.txtMass1.Text = Planet4 + Unitname1
                Form1.txtDiameter1.Text = Planet4_d + Unitname2
                Form1.txtGravity1.Text = Plan4_g + Unitname3
                Form1.txtYear1.Text = Operiod4 / Operiod3
                ' 88560 \ 3600 = 24, and the remaining 2160 seconds give 36 minutes and 0 seconds,
                ' so the box shows 24:36:0 followed by the suffix.
                Hrs = RotationP4 \ 3600
                Min = (RotationP4 - (Hrs * 3600)) \ 60
                Sec = RotationP4 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface4 + Unitname5
                Form1.txtVolume1.Text = PlanVolume4 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed4 + Unitname7
                Form1.txtSmoon1.Text = Moon4
                Unitname4 = Operiod4 + " = "
                Call FormatText()
                Temp3_d1 = Surface4
                Temp2_d1 = Planet4_d
                Temp1_d1 = Planet4
                Temp4_d1 = PlanVolume4
            Case 4
                Form1.txtMass1.Text = Planet5 + Unitname1
                Form1.txtDiameter1.Text = Planet5_d + Unitname2
                Form1.txtGravity1.Text = Plan5_g + Unitname3
                ' 4335.3 / 365.2 ≈ 11.871, which FormatText later shows as 11.8710 after the
                ' prefix "4335.3 = ".
                Form1.txtYear1.Text = Operiod5 / Operiod3
                Hrs = RotationP5 \ 3600
                Min = (RotationP5 - (Hrs * 3600)) \ 60
                Sec = RotationP5 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface5 + Unitname5
                Form1.txtVolume1.Text = PlanVolume5 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed5 + Unitname7
                Form1.txtSmoon1.Text = Moon5
                Unitname4 = Operiod5 + " = "
                Call FormatText()
                Temp3_d1 = Surface5
                Temp2_d1 = Planet5_d
                Temp1_d1 = Planet5
                Temp4_d1 = PlanVolume5
            Case 5
                Form1.txtMass1.Text = Planet6 + Unitname1
                Form1.txtDiameter1.Text = Planet6_d + Unitname2
                Form1.txtGravity1.Text = Plan6_g + Unitname3
                Form1.txtYear1.Text = Operiod6 / Operiod3
                ' 38052 seconds split into 10 hours (36000), and the remaining 2052 give 34
                ' minutes (2040) and 12 seconds, shown as 10:34:12.
                Hrs = RotationP6 \ 3600
                Min = (RotationP6 - (Hrs * 3600)) \ 60
                Sec = RotationP6 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface6 + Unitname5
                Form1.txtVolume1.Text = PlanVolume6 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed6 + Unitname7
                Form1.txtSmoon1.Text = Moon6
                Unitname4 = Operiod6 + " = "
                Call FormatText()
                Temp3_d1 = Surface6
                Temp2_d1 = Planet6_d
                Temp1_d1 = Planet6
                Temp4_d1 = PlanVolume6
            Case 6
                Form1.txtMass1.Text = Planet7 + Unitname1
                Form1.txtDiameter1.Text = Planet7_d + Unitname2
                Form1.txtGravity1.Text = Plan7_g + Unitname3
                Form1.txtYear1.Text = Operiod7 / Operiod3
                Hrs = RotationP7 \ 3600
                Min = (RotationP7 - (Hrs * 3600)) \ 60
                Sec = RotationP7 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface7 + Unitname5
                Form1.txtVolume1.Text = PlanVolume7 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed7 + Unitname7
                Form1.txtSmoon1.Text = Moon7
                Unitname4 = Operiod7 + " = "
                Call FormatText()
                Temp3_d1 = Surface7
                Temp2_d1 = Planet7_d
                Temp1_d1 = Planet7
                Temp4_d1 = PlanVolume7
            Case 7
                Form1.txtMass1.Text = Planet8 + Unitname1
                Form1.txtDiameter1.Text = Planet8_d + Unitname2
                Form1.txtGravity1.Text = Plan8_g + Unitname3
                Form1.txtYear1.Text = Operiod8 / Operiod3
                Hrs = RotationP8 \ 3600
                Min = (RotationP8 - (Hrs * 3600)) \ 60
                Sec = RotationP8 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface8 + Unitname5
                Form1.txtVolume1.Text = PlanVolume8 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed8 + Unitname7
                Form1.txtSmoon1.Text = Moon8
                Unitname4 = Operiod8 + " = "
                Call FormatText()
                Temp3_d1 = Surface8
                Temp2_d1 = Planet8_d
                Temp1_d1 = Planet8
                Temp4_d1 = PlanVolume8
            Case 8
                Form1.txtMass1.Text = Planet9 + Unitname1
                Form1.txtDiameter1.Text = Planet9_d + Unitname2
                Form1.txtGravity1.Text = Plan9_g + Unitname3
                Form1.txtYear1.Text = Operiod9 / Operiod3
                Hrs = RotationP9 \ 3600
                Min = (RotationP9 - (Hrs * 3600)) \ 60
                Sec = RotationP9 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface9 + Unitname5
                Form1.txtVolume1.Text = PlanVolume9 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed9 + Unitname7
                Form1.txtSmoon1.Text = Moon9
                Unitname4 = Operiod9 + " = "
                Call FormatText()
                Temp3_d1 = Surface9
                Temp2_d1 = Planet9_d
                Temp1_d1 = Planet9
                Temp4_d1 = PlanVolume9
            Case 9
                Form1.txtMass1.Text = Planet10 + Unitname1
                Form1.txtDiameter1.Text = Planet10_d + Unitname2
                Form1.txtGravity1.Text = Plan10_g + Unitname3
                Form1.txtYear1.Text = Operiod10 / Operiod3
                Hrs = RotationP10 \ 3600
                Min = (RotationP10 - (Hrs * 3600)) \ 60
                Sec = RotationP10 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP1.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea1.Text = Surface10 + Unitname5
                Form1.txtVolume1.Text = PlanVolume10 + Unitname6
                Form1.txtSpeedR1.Text = EquatorSpeed10 + Unitname7
                Form1.txtSmoon1.Text = Moon10
                Unitname4 = Operiod10 + " = "
                Call FormatText()
                Temp3_d1 = Surface10
                Temp2_d1 = Planet10_d
                Temp1_d1 = Planet10
                Temp4_d1 = PlanVolume10
        End Select
        ' Runs after the Select Case so the ratios use the _d1 values just stored.
        Call Iz4isli()
    End Function
    ''' <summary>
    ''' Mirrors SelectPlanet1 for the second column: it reads planet_2, writes the boxes ending in 2
    ''' and fills the _d2 operands. Its status label gets the name alone, while SelectPlanet1
    ''' appends " -".
    ''' </summary>
    Public Function SelectPlanet2() As Integer
        Form1.ToolStripStatusLabel2.Text = Form1.planet_2.Text
        Unitname1 = " kg"
        Unitname2 = " km"
        Unitname3 = " g"
        Unitname4 = " час:мин:сек"
        Unitname5 = " кв. км"
        Unitname6 = " куб. км"
        Unitname7 = " км/ч"
        Select Case Form1.planet_2.SelectedIndex
            Case 0
                Form1.txtMass2.Text = Planet1 + Unitname1
                Form1.txtDiameter2.Text = Planet1_d + Unitname2
                Form1.txtGravity2.Text = Plan1_g + Unitname3
                ' Same year quotient as in the first column. It lands in txtYear2, and FormatText
                ' reformats it once Unitname4 holds this body's period.
                Form1.txtYear2.Text = Operiod1 / Operiod3
                Hrs = RotationP1 \ 3600
                Min = (RotationP1 - (Hrs * 3600)) \ 60
                Sec = RotationP1 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface1 + Unitname5
                Form1.txtVolume2.Text = PlanVolume1 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed1 + Unitname7
                Form1.txtSmoon2.Text = Moon1
                ' FormatText also retries txtYear1 with this prefix. When that box already holds
                ' formatted text, the conversion fails and On Error Resume Next leaves the box
                ' unchanged.
                Unitname4 = Operiod1 + " = "
                Call FormatText()
                ' Second-side operands. The COMPUTATION routines divide _d1 by _d2, so this side
                ' starts as the divisor.
                Temp3_d2 = Surface1
                Temp2_d2 = Planet1_d
                Temp1_d2 = Planet1
                Temp4_d2 = PlanVolume1
            Case 1
                Form1.txtMass2.Text = Planet2 + Unitname1
                Form1.txtDiameter2.Text = Planet2_d + Unitname2
                Form1.txtGravity2.Text = Plan2_g + Unitname3
                Form1.txtYear2.Text = Operiod2 / Operiod3
                Hrs = RotationP2 \ 3600
                Min = (RotationP2 - (Hrs * 3600)) \ 60
                Sec = RotationP2 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface2 + Unitname5
                Form1.txtVolume2.Text = PlanVolume2 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed2 + Unitname7
                Form1.txtSmoon2.Text = Moon2
                Unitname4 = Operiod2 + " = "
                Call FormatText()
                Temp3_d2 = Surface2
                Temp2_d2 = Planet2_d
                Temp1_d2 = Planet2
                Temp4_d2 = PlanVolume2
            Case 2
                Form1.txtMass2.Text = Planet3 + Unitname1
                Form1.txtDiameter2.Text = Planet3_d + Unitname2
                Form1.txtGravity2.Text = Plan3_g + Unitname3
                ' Index 2 divides Operiod3 by itself, giving exactly 1, which is shown as 1.0000.
                Form1.txtYear2.Text = Operiod3 / Operiod3
                Hrs = RotationP3 \ 3600
                Min = (RotationP3 - (Hrs * 3600)) \ 60
                Sec = RotationP3 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface3 + Unitname5
                Form1.txtVolume2.Text = PlanVolume3 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed3 + Unitname7
                Form1.txtSmoon2.Text = Moon3
                Unitname4 = Operiod3 + " = "
                Call FormatText()
                Temp3_d2 = Surface3
                Temp2_d2 = Planet3_d
                Temp1_d2 = Planet3
                Temp4_d2 = PlanVolume3
            Case 3
                Form1.txtMass2.Text = Planet4 + Unitname1
                Form1.txtDiameter2.Text = Planet4_d + Unitname2
                Form1.txtGravity2.Text = Plan4_g + Unitname3
                Form1.txtYear2.Text = Operiod4 / Operiod3
                Hrs = RotationP4 \ 3600
                Min = (RotationP4 - (Hrs * 3600)) \ 60
                Sec = RotationP4 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface4 + Unitname5
                Form1.txtVolume2.Text = PlanVolume4 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed4 + Unitname7
                Form1.txtSmoon2.Text = Moon4
                Unitname4 = Operiod4 + " = "
                Call FormatText()
                Temp3_d2 = Surface4
                Temp2_d2 = Planet4_d
                Temp1_d2 = Planet4
                Temp4_d2 = PlanVolume4
            Case 4
                Form1.txtMass2.Text = Planet5 + Unitname1
                Form1.txtDiameter2.Text = Planet5_d + Unitname2
                Form1.txtGravity2.Text = Plan5_g + Unitname3
                Form1.txtYear2.Text = Operiod5 / Operiod3
                Hrs = RotationP5 \ 3600
                Min = (RotationP5 - (Hrs * 3600)) \ 60
                Sec = RotationP5 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface5 + Unitname5
                Form1.txtVolume2.Text = PlanVolume5 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed5 + Unitname7
                Form1.txtSmoon2.Text = Moon5
                Unitname4 = Operiod5 + " = "
                Call FormatText()
                Temp3_d2 = Surface5
                Temp2_d2 = Planet5_d
                Temp1_d2 = Planet5
                Temp4_d2 = PlanVolume5
            Case 5
                Form1.txtMass2.Text = Planet6 + Unitname1
                Form1.txtDiameter2.Text = Planet6_d + Unitname2
                Form1.txtGravity2.Text = Plan6_g + Unitname3
                Form1.txtYear2.Text = Operiod6 / Operiod3
                Hrs = RotationP6 \ 3600
                Min = (RotationP6 - (Hrs * 3600)) \ 60
                Sec = RotationP6 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface6 + Unitname5
                Form1.txtVolume2.Text = PlanVolume6 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed6 + Unitname7
                Form1.txtSmoon2.Text = Moon6
                Unitname4 = Operiod6 + " = "
                Call FormatText()
                Temp3_d2 = Surface6
                Temp2_d2 = Planet6_d
                Temp1_d2 = Planet6
                Temp4_d2 = PlanVolume6
            Case 6
                Form1.txtMass2.Text = Planet7 + Unitname1
                Form1.txtDiameter2.Text = Planet7_d + Unitname2
                Form1.txtGravity2.Text = Plan7_g + Unitname3
                Form1.txtYear2.Text = Operiod7 / Operiod3
                Hrs = RotationP7 \ 3600
                Min = (RotationP7 - (Hrs * 3600)) \ 60
                Sec = RotationP7 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface7 + Unitname5
                Form1.txtVolume2.Text = PlanVolume7 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed7 + Unitname7
                Form1.txtSmoon2.Text = Moon7
                Unitname4 = Operiod7 + " = "
                Call FormatText()
                Temp3_d2 = Surface7
                Temp2_d2 = Planet7_d
                Temp1_d2 = Planet7
                Temp4_d2 = PlanVolume7
            Case 7
                Form1.txtMass2.Text = Planet8 + Unitname1
                Form1.txtDiameter2.Text = Planet8_d + Unitname2
                Form1.txtGravity2.Text = Plan8_g + Unitname3
                Form1.txtYear2.Text = Operiod8 / Operiod3
                Hrs = RotationP8 \ 3600
                Min = (RotationP8 - (Hrs * 3600)) \ 60
                Sec = RotationP8 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface8 + Unitname5
                Form1.txtVolume2.Text = PlanVolume8 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed8 + Unitname7
                Form1.txtSmoon2.Text = Moon8
                Unitname4 = Operiod8 + " = "
                Call FormatText()
                Temp3_d2 = Surface8
                Temp2_d2 = Planet8_d
                Temp1_d2 = Planet8
                Temp4_d2 = PlanVolume8
            Case 8
                Form1.txtMass2.Text = Planet9 + Unitname1
                Form1.txtDiameter2.Text = Planet9_d + Unitname2
                Form1.txtGravity2.Text = Plan9_g + Unitname3
                Form1.txtYear2.Text = Operiod9 / Operiod3
                Hrs = RotationP9 \ 3600
                Min = (RotationP9 - (Hrs * 3600)) \ 60
                Sec = RotationP9 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface9 + Unitname5
                Form1.txtVolume2.Text = PlanVolume9 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed9 + Unitname7
                Form1.txtSmoon2.Text = Moon9
                Unitname4 = Operiod9 + " = "
                Call FormatText()
                Temp3_d2 = Surface9
                Temp2_d2 = Planet9_d
                Temp1_d2 = Planet9
                Temp4_d2 = PlanVolume9
            Case 9
                Form1.txtMass2.Text = Planet10 + Unitname1
                Form1.txtDiameter2.Text = Planet10_d + Unitname2
                Form1.txtGravity2.Text = Plan10_g + Unitname3
                Form1.txtYear2.Text = Operiod10 / Operiod3
                Hrs = RotationP10 \ 3600
                Min = (RotationP10 - (Hrs * 3600)) \ 60
                Sec = RotationP10 - ((Hrs * 3600) + (Min * 60))
                Form1.txtRotationP2.Text = Hrs & ":" & Min & ":" & Sec & Unitname4
                Form1.txtArea2.Text = Surface10 + Unitname5
                Form1.txtVolume2.Text = PlanVolume10 + Unitname6
                Form1.txtSpeedR2.Text = EquatorSpeed10 + Unitname7
                Form1.txtSmoon2.Text = Moon10
                Unitname4 = Operiod10 + " = "
                Call FormatText()
                Temp3_d2 = Surface10
                Temp2_d2 = Planet10_d
                Temp1_d2 = Planet10
                Temp4_d2 = PlanVolume10
        End Select
        ' Recomputes with the new _d2 values, so a change on either side refreshes every checked
        ' ratio.
        Call Iz4isli()
    End Function
    ''' <summary>
    ''' Rewrites each year box as prefix, quotient to four decimals, then the year suffix. It
    ''' touches both boxes on every call, though the caller has just put a bare number in only one.
    ''' If the other box holds earlier formatted text, FormatNumber cannot convert it, and On Error
    ''' Resume Next skips that statement so the box keeps its text.
    ''' </summary>
    Public Function FormatText() As Integer
        On Error Resume Next
        DecimalNumber1 = Form1.txtYear1.Text
        ' FormatNumber rounds to four places using the current culture's separators, so 0.24069
        ' becomes 0.2407.
        Form1.txtYear1.Text = Unitname4 & FormatNumber(DecimalNumber1, 4) & " земна/и год."
        DecimalNumber2 = Form1.txtYear2.Text
        Form1.txtYear2.Text = Unitname4 & FormatNumber(DecimalNumber2, 4) & " земна/и год."
    End Function

    ''' <summary>
    ''' Dispatches by radio button: RadioButton3 runs the mass ratio, RadioButton4 the diameter,
    ''' RadioButton2 the surface and RadioButton1 the volume. Each test is separate, so every
    ''' checked button's routine runs. Order matters only where two routines write the same labels.
    ''' </summary>
    Public Function Iz4isli() As Integer
        If Form1.RadioButton2.Checked = True Then COMPUTATION3()
        If Form1.RadioButton3.Checked = True Then COMPUTATION1()
        If Form1.RadioButton4.Checked = True Then COMPUTATION2()
        If Form1.RadioButton1.Checked = True Then COMPUTATION4()
    End Function
End Module
