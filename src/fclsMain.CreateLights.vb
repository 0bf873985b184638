Imports System.IO
Imports Bass.Net
Imports Microsoft.Win32
Imports System.Drawing
Imports FlightModelManager.F4Utils
Imports F4SharedMem

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Create/Save Flight Model & support routines"

    ''' <summary>
    ''' Returns the lights section as one string, every line ending in vbCrLf. Only checked lights
    ''' are written, in order 1 to 12, but the strobe, wing-flash and formation lines are always
    ''' written. With no light checked the result is 8 lines: 3 header lines and 5 timing lines.
    ''' </summary>
    Private Function CreateLights() As String
        ' Lights declared.

        ' NOTE: CREATE NO SPACES AT END of LINES

        Dim strResults As String = ""
        ' Slots that are never assigned stay Nothing. The & operator treats Nothing as an empty
        ' string, so a skipped slot becomes an empty line in the output.
        Dim strx() As String
        ' Always points at the next free slot. After the last increment it equals the number of
        ' lines to write.
        Dim intLPtr As Integer = 0

        ' This gives 101 slots (0 to 100). With all twelve lights checked only 79 are used: 3
        ' header lines, 11 blocks of 6, 5 lines for light 12 and 5 timing lines.
        ReDim strx(100)

        ' The header lines start with "#", the same marker used before the notes appended to value
        ' lines.
        strx(intLPtr) = "#-----------------------------------------------------"
        intLPtr += 1
        strx(intLPtr) = "# Lights"
        intLPtr += 1
        strx(intLPtr) = "#-----------------------------------------------------"
        intLPtr += 1

        ' Generate Lights

        If cntLights.chbLightInclude1.Checked = True Then
            ' X, Y and Z are joined by single spaces into one line.
            strx(intLPtr) = "Light1Position " & cntLights.lblLight1PositionVal_X.Text & " " & cntLights.lblLight1PositionVal_Y.Text & " " & cntLights.lblLight1PositionVal_Z.Text
            ' The note is appended only when the box has text, so an empty note adds nothing after
            ' the value. This keeps the line free of trailing spaces.
            If cntLights.txtLight1.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight1.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light1Color " & cntLights.lblLight1Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            ' The file gets the number from LightTypeInteger, not the text shown in the combo box.
            strx(intLPtr) = "Light1Type " & LightTypeInteger(cntLights.cboLight1Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light1Radius " & cntLights.lblLight1RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light1Attenuation " & cntLights.lblLight1AttenuationVal.Text

            ' This increment and the one after it leave one slot unassigned. That slot becomes the
            ' empty line that separates this light's block from the next.
            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        ' Lights 2 to 11 follow the same six-slot layout as light 1. A change to the lines of one
        ' block must be repeated in every block to keep the file uniform, with each block's own
        ' control names and key prefix.
        If cntLights.chbLightInclude2.Checked = True Then
            strx(intLPtr) = "Light2Position " & cntLights.lblLight2PositionVal_X.Text & " " & cntLights.lblLight2PositionVal_Y.Text & " " & cntLights.lblLight2PositionVal_Z.Text
            If cntLights.txtLight2.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight2.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light2Color " & cntLights.lblLight2Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light2Type " & LightTypeInteger(cntLights.cboLight2Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light2Radius " & cntLights.lblLight2RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light2Attenuation " & cntLights.lblLight2AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude3.Checked = True Then
            strx(intLPtr) = "Light3Position " & cntLights.lblLight3PositionVal_X.Text & " " & cntLights.lblLight3PositionVal_Y.Text & " " & cntLights.lblLight3PositionVal_Z.Text
            If cntLights.txtLight3.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight3.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light3Color " & cntLights.lblLight3Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light3Type " & LightTypeInteger(cntLights.cboLight3Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light3Radius " & cntLights.lblLight3RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light3Attenuation " & cntLights.lblLight3AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude4.Checked = True Then
            strx(intLPtr) = "Light4Position " & cntLights.lblLight4PositionVal_X.Text & " " & cntLights.lblLight4PositionVal_Y.Text & " " & cntLights.lblLight4PositionVal_Z.Text
            If cntLights.txtLight4.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight4.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light4Color " & cntLights.lblLight4Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light4Type " & LightTypeInteger(cntLights.cboLight4Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light4Radius " & cntLights.lblLight4RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light4Attenuation " & cntLights.lblLight4AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude5.Checked = True Then
            strx(intLPtr) = "Light5Position " & cntLights.lblLight5PositionVal_X.Text & " " & cntLights.lblLight5PositionVal_Y.Text & " " & cntLights.lblLight5PositionVal_Z.Text
            If cntLights.txtLight5.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight5.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light5Color " & cntLights.lblLight5Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light5Type " & LightTypeInteger(cntLights.cboLight5Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light5Radius " & cntLights.lblLight5RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light5Attenuation " & cntLights.lblLight5AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude6.Checked = True Then
            strx(intLPtr) = "Light6Position " & cntLights.lblLight6PositionVal_X.Text & " " & cntLights.lblLight6PositionVal_Y.Text & " " & cntLights.lblLight6PositionVal_Z.Text
            If cntLights.txtLight6.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight6.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light6Color " & cntLights.lblLight6Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light6Type " & LightTypeInteger(cntLights.cboLight6Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light6Radius " & cntLights.lblLight6RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light6Attenuation " & cntLights.lblLight6AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude7.Checked = True Then
            strx(intLPtr) = "Light7Position " & cntLights.lblLight7PositionVal_X.Text & " " & cntLights.lblLight7PositionVal_Y.Text & " " & cntLights.lblLight7PositionVal_Z.Text
            If cntLights.txtLight7.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight7.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light7Color " & cntLights.lblLight7Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light7Type " & LightTypeInteger(cntLights.cboLight7Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light7Radius " & cntLights.lblLight7RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light7Attenuation " & cntLights.lblLight7AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude8.Checked = True Then
            strx(intLPtr) = "Light8Position " & cntLights.lblLight8PositionVal_X.Text & " " & cntLights.lblLight8PositionVal_Y.Text & " " & cntLights.lblLight8PositionVal_Z.Text
            If cntLights.txtLight8.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight8.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light8Color " & cntLights.lblLight8Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light8Type " & LightTypeInteger(cntLights.cboLight8Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light8Radius " & cntLights.lblLight8RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light8Attenuation " & cntLights.lblLight8AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude9.Checked = True Then
            strx(intLPtr) = "Light9Position " & cntLights.lblLight9PositionVal_X.Text & " " & cntLights.lblLight9PositionVal_Y.Text & " " & cntLights.lblLight9PositionVal_Z.Text
            If cntLights.txtLight9.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight9.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light9Color " & cntLights.lblLight9Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light9Type " & LightTypeInteger(cntLights.cboLight9Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light9Radius " & cntLights.lblLight9RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light9Attenuation " & cntLights.lblLight9AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude10.Checked = True Then
            strx(intLPtr) = "Light10Position " & cntLights.lblLight10PositionVal_X.Text & " " & cntLights.lblLight10PositionVal_Y.Text & " " & cntLights.lblLight10PositionVal_Z.Text
            If cntLights.txtLight10.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight10.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light10Color " & cntLights.lblLight10Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light10Type " & LightTypeInteger(cntLights.cboLight10Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light10Radius " & cntLights.lblLight10RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light10Attenuation " & cntLights.lblLight10AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude11.Checked = True Then
            strx(intLPtr) = "Light11Position " & cntLights.lblLight11PositionVal_X.Text & " " & cntLights.lblLight11PositionVal_Y.Text & " " & cntLights.lblLight11PositionVal_Z.Text
            If cntLights.txtLight11.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight11.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light11Color " & cntLights.lblLight11Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light11Type " & LightTypeInteger(cntLights.cboLight11Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light11Radius " & cntLights.lblLight11RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light11Attenuation " & cntLights.lblLight11AttenuationVal.Text

            intLPtr += 1

            ' Blank line

            intLPtr += 1
        End If
        If cntLights.chbLightInclude12.Checked = True Then
            strx(intLPtr) = "Light12Position " & cntLights.lblLight12PositionVal_X.Text & " " & cntLights.lblLight12PositionVal_Y.Text & " " & cntLights.lblLight12PositionVal_Z.Text
            If cntLights.txtLight12.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtLight12.Text

            intLPtr += 1
            ' Light Color: R G B (integer)   FE eqv of Red Green Blue on color color palette, their max values are 225,225,255.
            strx(intLPtr) = "Light12Color " & cntLights.lblLight12Color2Val.Text

            intLPtr += 1
            ' Light Type: Enumerated (integer)
            strx(intLPtr) = "Light12Type " & LightTypeInteger(cntLights.cboLight12Type.Text)

            intLPtr += 1
            ' Light Radius: FE (float)
            strx(intLPtr) = "Light12Radius " & cntLights.lblLight12RadiusVal.Text

            intLPtr += 1
            ' Light Attenuation: FE (float)
            strx(intLPtr) = "Light12Attenuation " & cntLights.lblLight12AttenuationVal.Text

            ' Light 12 has only this single increment, so no empty slot follows its block and
            ' animStrobeOnTime comes on the very next line. When light 12 is off, the empty slot
            ' left by the last included light from 1 to 11 sits before the timing lines instead.
            intLPtr += 1

        End If

        ' The timing lines do not depend on any checkbox. They are written even when every light
        ' is excluded.
        strx(intLPtr) = "animStrobeOnTime " & cntLights.lblAnimStrobeOnTimeVal.Text
        If cntLights.txtAnimStrobeOnTime.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtAnimStrobeOnTime.Text

        ' Each timing value is written on its own line, with its optional note after " # " as on
        ' the light position lines.
        intLPtr += 1
        strx(intLPtr) = "animStrobeOffTime " & cntLights.lblAnimStrobeOffTimeVal.Text
        If cntLights.txtAnimStrobeOffTime.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtAnimStrobeOffTime.Text

        intLPtr += 1
        strx(intLPtr) = "animWingFlashOnTime " & cntLights.lblAnimWingFlashOnTimeVal.Text
        If cntLights.txtAnimWingFlashOnTime.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtAnimWingFlashOnTime.Text

        intLPtr += 1
        strx(intLPtr) = "animWingFlashOffTime " & cntLights.lblAnimWingFlashOffTimeVal.Text
        If cntLights.txtAnimWingFlashOffTime.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtAnimWingFlashOffTime.Text

        intLPtr += 1
        ' This is the last line written into the array.
        strx(intLPtr) = "numFormationLightLevels " & cntLights.lblNumFormationLightLevelsVal.Text
        If cntLights.txtNumFormationLightLevels.Text <> "" Then strx(intLPtr) &= " # " & cntLights.txtNumFormationLightLevels.Text

        ' After this increment intLPtr is the line count, for example 79 with all lights checked.
        ' The array is then trimmed to exactly that many entries, so no unused slot is turned into
        ' a line.
        intLPtr += 1
        ' Blank line

        ' End of Lights portion of file.

        ReDim Preserve strx(intLPtr - 1)
        ' The loop covers every kept slot, including the unassigned ones that become empty lines.
        ' Each line, the last included, ends with vbCrLf.
        For i = 0 To intLPtr - 1
            strResults &= strx(i) & vbCrLf
        Next

        ' The string holds only this section. Whatever joins it to the other sections must supply
        ' any separation between them.
        Return strResults

    End Function


#End Region

End Class
