Option Explicit On
Option Strict Off

Imports System.IO

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************************
    '   Saves File
    '*************************************************************************************************************************
    Private Sub SaveOldFile(ByVal Overwrite As Boolean)
        ' TxtLine collects the save header and the user's comment lines, one per slot. NrCmt is
        ' the next free slot, and after the loop it is the number of lines to keep.
        Dim TxtLine() As String
        Dim txtAllCmt As String
        Dim txtAll As String
        Dim txtAirframe As String
        Dim NrCmt As Integer
        Dim i, j As Integer
        Dim TxtName As String
        Dim oWrite As StreamWriter = Nothing
        Dim cmtLine As String


        'Check Number of Engines are consistent
        If Not cntEngine.CheckEngines() Then
            ' The engine check runs before anything else, so a failed check ends the save before
            ' any text is built, the cursor is changed or a file is touched.
            MessageBox.Show("Number of Engines are not correct, please check." & vbNewLine & "File has not been saved.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' The wait cursor set here is put back to the arrow on each exit below: the empty-airframe
        ' return, the success path, the Catch block and the last line of the method.
        Cursor = Cursors.WaitCursor

        txtAllCmt = ""
        NrCmt = 0
        ' ReDim with 100 gives 101 slots, indices 0 to 100. The comment loop stops when NrCmt
        ' reaches 100, so slot 100 is never filled and at most 94 user lines follow the six header
        ' lines.
        ReDim TxtLine(100)

        'Insert Header
        TxtLine(NrCmt) = "# Title: " & Me.txtTitle.Text
        NrCmt += 1
        TxtLine(NrCmt) = "# Author: " & Me.txtAuthor.Text
        NrCmt += 1
        ' CStr(Date.Now) formats the save time with the current culture's date and time settings,
        ' so the Revision line's date text depends on the machine's regional settings.
        TxtLine(NrCmt) = "# Revision: Flight Model Manager ver:" & Me.ProductVersion & " Date: " & CStr(Date.Now)
        NrCmt += 1
        TxtLine(NrCmt) = "#-----------------------------------------------------"
        NrCmt += 1
        TxtLine(NrCmt) = "# Comments"
        NrCmt += 1
        TxtLine(NrCmt) = "#-----------------------------------------------------"
        NrCmt += 1


        'Insert first Comment
        For i = 0 To Me.txtFirstComment.Lines.Count - 1
            ' This guard keeps the index inside the array. With six header lines already written,
            ' a comment box of 200 lines adds only its first 94.
            If NrCmt = 100 Then Exit For
            ' Each line is trimmed of leading and trailing spaces before "#" is put in front of
            ' it, so any indentation typed in the comment box is not kept in the file.
            cmtLine = Trim(txtFirstComment.Lines(i))
            ' String.Join concatenates line i and every line after it. If that trims to nothing,
            ' line i starts a trailing run of blank lines. For the lines "A", "", "B", "", "" the
            ' output is "#A", "#", "#B": the blank between text is kept as a lone "#" and the two
            ' trailing blanks are dropped.
            If Trim(String.Join("", Me.txtFirstComment.Lines, i, Me.txtFirstComment.Lines.Count - i)) = "" Then
                If Not cmtLine = "" Then
                    TxtLine(NrCmt) = "#" & cmtLine
                    NrCmt += 1
                End If
            Else
                TxtLine(NrCmt) = "#" & cmtLine
                NrCmt += 1
            End If
        Next
        ' Shrinking the array to NrCmt drops the unused slots, so the join below does not produce
        ' extra empty lines for them.
        Array.Resize(TxtLine, NrCmt)

        txtAllCmt = ""
        For j = 0 To NrCmt - 1
            ' Every comment line, the last one included, ends with vbNewLine, so the airframe text
            ' can be appended straight after it.
            txtAllCmt = txtAllCmt & TxtLine(j) & vbNewLine
        Next

        ' Building the sections and writing the file both sit in this Try. An exception from any
        ' Create function, such as CDbl on non-numeric gear label text in CreateAirframe,
        ' therefore gets the same "could not be created" message as a file-system error.
        Try
            'Inserts Airframe
            txtAll = txtAllCmt
            ' CreateAirframe returns an empty string only when the reference area label is not
            ' numeric, and it has already shown its own message by then. Nothing is written, and
            ' the Finally block runs with oWrite still Nothing.
            txtAirframe = CreateAirframe()
            If txtAirframe = "" Then
                Cursor = Cursors.Arrow
                Exit Sub
            End If
            ' The sections are joined in a fixed order: airframe, aero, propulsion, roll data,
            ' limiters, vapor, the additional block, then each additional section in turn.
            ' Reordering these calls reorders the saved file.
            txtAll = txtAll & txtAirframe
            txtAll = txtAll & CreateAero()
            txtAll = txtAll & CreatePropulsion()
            txtAll = txtAll & CreateRollData()
            txtAll = txtAll & CreateLimiters()
            txtAll = txtAll & CreateVapor()
            txtAll = txtAll & CreateAdditional()

            'Insert Additionals
            txtAll = txtAll & CreateAircraft()
            txtAll = txtAll & CreateEngine()
            txtAll = txtAll & CreateVtol()
            txtAll = txtAll & CreateIntake()
            txtAll = txtAll & CreateFlightDynamics()
            txtAll = txtAll & CreateControls()
            txtAll = txtAll & CreateFlaps()
            txtAll = txtAll & CreateBrakes()
            txtAll = txtAll & CreateGear()
            txtAll = txtAll & CreateHook()
            txtAll = txtAll & CreateWing()
            txtAll = txtAll & CreateCanopy()
            txtAll = txtAll & CreateFuel()
            txtAll = txtAll & CreateAvionics()
            txtAll = txtAll & CreateLocations()
            txtAll = txtAll & CreateCounterMeasure()
            txtAll = txtAll & CreateHardpoints()
            txtAll = txtAll & CreateSound()
            txtAll = txtAll & CreateSoundEngine()
            txtAll = txtAll & CreateSoundAero()
            txtAll = txtAll & CreateAiBehaviour()
            txtAll = txtAll & CreateSensor()
            txtAll = txtAll & CreateWeapons()
            txtAll = txtAll & CreateCamera()
            txtAll = txtAll & CreateLights()
            txtAll = txtAll & CreateSpotLights()
            ' CreateNotIncudedAdditionals is the last section appended, just before the closing
            ' markers.
            txtAll = txtAll & CreateNotIncudedAdditionals()

            ' These three lines close the additional block. "END OF DATA" then goes in with no
            ' trailing newline, so it is the very last text in the file.
            txtAll = txtAll & "#" & vbNewLine
            txtAll = txtAll & "# End of Additional" & vbNewLine
            txtAll = txtAll & "#" & vbNewLine

            txtAll = txtAll & "END OF DATA"

            ' With Overwrite set, the file is written to the full path in txtFilename. Otherwise
            ' only the file name part is kept and the file goes into ProgramPath, so
            ' "C:\models\jet.dat" becomes ProgramPath & "\jet.dat".
            If Overwrite Then
                TxtName = txtFilename.Text
            Else
                TxtName = ProgramPath & "\" & Path.GetFileName(txtFilename.Text)
            End If
            ' File.CreateText creates the file, or empties an existing one, and writes UTF-8 text.
            ' The whole assembled string is then written in one call.
            oWrite = File.CreateText(TxtName)
            oWrite.Write(txtAll)
            oWrite.Flush()
            ' Close flushes and releases the file on the success path. The Finally block closes it
            ' a second time, which a StreamWriter allows without error.
            oWrite.Close()
            Cursor = Cursors.Arrow
            MessageBox.Show("File saved to: " & TxtName)
        Catch ex As Exception
            ' The cursor is restored before the message box, so the user is not shown the wait
            ' cursor while reading the error.
            Cursor = Cursors.Arrow
            MsgBox("File could not be created or written to." _
            & vbNewLine & "Please verify that the filename is correct, and that " _
            & "you have write permissions for the desired directory." _
            & vbNewLine & vbNewLine & "Exception: " & ex.Message)
        Finally
            ' This handles the case where CreateText succeeded but Write or Flush threw, so the
            ' file handle is still released.
            If oWrite IsNot Nothing Then oWrite.Close()
        End Try
        Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' CreateAirframe builds the airframe section as newline-terminated text from cntAircraft,
    ''' cntAi and cntGear. It holds a banner, mass values, angle and speed limits, a gear table of
    ''' up to eight rows, physical dimensions and an end marker. It returns "" only when the
    ''' reference area label is not numeric.
    ''' </summary>
    Private Function CreateAirframe() As String
        Dim TxtFile() As String
        Dim GearX2 As String, GearX3 As String
        ' The gear 4 to 6 values are held in Object variables. Under Option Strict Off, their
        ' .Length calls below are resolved at run time on the string each one holds.
        Dim GearX4 As Object, GearX5 As Object, GearX6 As Object
        Dim GearRngVal As String, GearRngVal2 As String, GearRngVal3 As String
        Dim GearRngVal4 As Object, GearRngVal5 As Object, GearRngVal6 As Object
        Dim GearY2 As String, GearY3 As String
        Dim GearY4 As Object, GearY5 As Object, GearY6 As Object
        Dim GearZ2 As String, GearZ3 As String
        Dim GearZ4 As Object, GearZ5 As Object, GearZ6 As Object
        ' Pad4 to Pad6 hold the range-column padding for gears 4 to 6, while gears 2 and 3 reuse
        ' Pad3.
        Dim Pad4 As Object, Pad5 As Object, Pad6 As Object
        Dim tmpTxt2 As String, tmpTxt3 As String
        Dim tmpTxt4 As Object, tmpTxt5 As Object, tmpTxt6 As Object
        Dim tmpInt As Integer
        Dim MLen As Integer, PadLen As Integer, PosLen As Integer
        Dim NumLines As Integer
        Dim tmpStr As String
        Dim Pad As String
        Dim i As Integer
        Dim StrFile As String
        Dim GearY As String, GearX As String
        Dim GearZ As String

        StrFile = ""

        'List Airframe Parameters
        ReDim TxtFile(100)
        ' NumLines is the next free slot. At most 46 lines get filled: banner 8, mass 3, limits
        ' banner 3, limit values 11, separator and gear header 2, gear rows 8, physical banner 3
        ' plus values 5, closing 3. That fits in the 101 slots of TxtFile.
        NumLines = 0
        TxtFile(NumLines) = "#"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "# SIMULATION INPUT PANEL"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "# INPUT MASS AND GEOMETRIC PROPERTIES"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1

        ' Format "#0.000000" always gives six decimals and at least one integer digit. For
        ' example, 12500 becomes "12500.000000" and is written here as "+12500.000000".
        tmpStr = "+" & Format(cntAircraft.numEmptyWeight.Value, "#0.000000")
        ' PosLen, the length of this first value string, is the reference width. Each later
        ' single-value line pads by how much shorter its text is than this one, so the values line
        ' up with the empty weight.
        PosLen = tmpStr.Length
        tmpInt = 0
        Pad = ""
        MLen = 9
        ' The first line passes a difference of 0, so its pad is computed from MLen alone.
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtEmptyWeight.Text
        NumLines = NumLines + 1

        'AirFrame//RefArea
        If IsNumeric(Me.cntAircraft.lblRefAreaVal.Text) Then
            ' The check above reads the label lblRefAreaVal, but the value written is numRefArea
            ' divided by ten. A control value of 455 is written as "+45.500000".
            tmpStr = "+" & Format((cntAircraft.numRefArea.Value / 10), "#0.000000")
            PadLen = tmpStr.Length
            ' Worked example: "+12500.000000" has 13 characters and "+45.500000" has 10, so tmpInt
            ' is 3. That difference is passed to getSpaces together with MLen.
            tmpInt = PosLen - PadLen
            Pad = getSpaces(MLen, tmpInt)
            TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtRefArea.Text
        Else
            ' Returning "" tells SaveOldFile to stop without writing, and the lines built so far
            ' are discarded.
            MessageBox.Show("Reference Area is not a valid number." & vbNewLine & "File NOT saved")
            Return ""
        End If
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numInternalFuel.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtInternalFuel.Text
        NumLines = NumLines + 1

        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "# ANGLE OF ATTACK AND SIDESLIP LIMITS"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numAoaMax.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtAoaMax.Text
        NumLines = NumLines + 1

        ' The minimum angle of attack gets no "+" prefix. Format supplies only a "-" for negative
        ' values, so a non-negative minimum is written without a sign.
        tmpStr = Format(cntAircraft.numAoaMin.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtAoaMin.Text
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numBetaMax.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtBetaMax.Text
        NumLines = NumLines + 1

        ' As with the angle-of-attack minimum, no sign is added to the sideslip minimum.
        tmpStr = Format(cntAircraft.numBetaMin.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtBetaMin.Text
        NumLines = NumLines + 1

        ' The G limit is divided by ten before formatting, so a control value of 90 is written as
        ' "+9.000000".
        tmpStr = "+" & Format(cntAircraft.numMaxG.Value / 10, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtMaxG.Text
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numMaxRoll.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtMaxRoll.Text
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numMinVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtMinVcas.Text
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numMaxVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtMaxVcas.Text
        NumLines = NumLines + 1

        tmpStr = "+" & Format(cntAircraft.numCornerVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtCornerVcas.Text
        NumLines = NumLines + 1

        ' Theta max comes from cntAi rather than cntAircraft, and like the G limit it is divided
        ' by ten.
        tmpStr = "+" & Format(cntAi.numThetaMax.Value / 10, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAi.txtThetaMax.Text
        NumLines = NumLines + 1

        ' The gear count is written as a decimal like the other values, so 3 becomes "+3.000000".
        ' The same control decides below how many gear rows follow.
        tmpStr = "+" & Format(cntGear.numNrGear.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntGear.txtNrGear.Text
        NumLines = NumLines + 1

        TxtFile(NumLines) = "#"
        NumLines = NumLines + 1

        'Insert Gear Locations data
        Dim tmpTxt As String

        ' The gear table has its own alignment. The header and gear 1's row use the difference-0
        ' pad, and each later row pads every column by how much shorter it is than gear 1's text
        ' in that column.
        Pad = getSpaces(MLen, 0)
        Dim Pad1 As String = Pad
        Dim Pad2 As String = Pad
        Dim Pad3 As String = Pad

        ' The header row uses the same difference-0 pads as gear 1's row, so the column titles
        ' start where gear 1's columns do.
        TxtFile(NumLines) = "#Gear    xPos [ft] " & Pad1 & "yPos [ft]" & Pad2 & "zPos [ft]" & Pad3 & "Extent [deg]"
        NumLines = NumLines + 1

        ' Gear values are copied from the label texts as shown, not reformatted, and CDbl only
        ' decides whether "+" goes in front. Label text that is not numeric makes CDbl throw, and
        ' SaveOldFile's Catch reports it.
        If CDbl(Me.cntGear.lblGear1LocationXVal.Text) >= 0 Then
            GearX = "+" & Me.cntGear.lblGear1LocationXVal.Text
        Else
            GearX = Me.cntGear.lblGear1LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear1LocationYVal.Text) >= 0 Then
            GearY = "+" & cntGear.lblGear1LocationYVal.Text
        Else
            GearY = cntGear.lblGear1LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear1LocationZVal.Text) >= 0 Then
            GearZ = "+" & cntGear.lblGear1LocationZVal.Text
        Else
            GearZ = cntGear.lblGear1LocationZVal.Text
        End If
        If CDbl(Me.cntGear.lblGear1RngVal.Text) >= 0 Then
            GearRngVal = "+" & Me.cntGear.lblGear1RngVal.Text
        Else
            GearRngVal = Me.cntGear.lblGear1RngVal.Text
        End If
        tmpTxt = Me.cntGear.txtGear1Location.Text
        ' Gear 1's row is the leading pad, then X, Y, Z and the range, each set apart by the
        ' shared difference-0 pad.
        TxtFile(NumLines) = Pad & GearX & Pad1 & GearY & Pad2 & GearZ & Pad3 & GearRngVal
        ' The location description is appended as a trailing "#" comment only when its text box is
        ' not empty.
        If Not tmpTxt = "" Then
            TxtFile(NumLines) &= " # " & tmpTxt
        End If
        NumLines = NumLines + 1

        ' Gears 2 and 3 are always written, whatever numNrGear holds. Only gears 4 and higher
        ' depend on the count.
        If CDbl(cntGear.lblGear2LocationXVal.Text) >= 0 Then
            GearX2 = "+" & cntGear.lblGear2LocationXVal.Text
        Else
            GearX2 = cntGear.lblGear2LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear2LocationYVal.Text) >= 0 Then
            GearY2 = "+" & cntGear.lblGear2LocationYVal.Text
        Else
            GearY2 = cntGear.lblGear2LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear2LocationZVal.Text) >= 0 Then
            GearZ2 = "+" & cntGear.lblGear2LocationZVal.Text
        Else
            GearZ2 = cntGear.lblGear2LocationZVal.Text
        End If
        If CDbl(cntGear.lblGear2RngVal.Text) >= 0 Then
            GearRngVal2 = "+" & cntGear.lblGear2RngVal.Text
        Else
            GearRngVal2 = cntGear.lblGear2RngVal.Text
        End If

        tmpTxt2 = Me.cntGear.txtGear2Location.Text
        ' Each column's padding works like this: if gear 1's X is "+12.5" and gear 2's is "-3.25",
        ' tmpInt is 0. If gear 2's X is "+3.2", tmpInt is 1.
        tmpInt = GearX.Length - GearX2.Length
        Pad = getSpaces(MLen, tmpInt)
        tmpInt = GearY.Length - GearY2.Length
        Pad1 = getSpaces(MLen, tmpInt)
        tmpInt = GearZ.Length - GearZ2.Length
        Pad2 = getSpaces(MLen, tmpInt)
        tmpInt = GearRngVal.Length - GearRngVal2.Length
        Pad3 = getSpaces(MLen, tmpInt)

        TxtFile(NumLines) = Pad & GearX2 & Pad1 & GearY2 & Pad2 & GearZ2 & Pad3 & GearRngVal2
        If Not tmpTxt2 = "" Then
            TxtFile(NumLines) &= " # " & tmpTxt2
        End If
        NumLines = NumLines + 1

        If CDbl(cntGear.lblGear3LocationXVal.Text) >= 0 Then
            GearX3 = "+" & cntGear.lblGear3LocationXVal.Text
        Else
            GearX3 = cntGear.lblGear3LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear3LocationYVal.Text) >= 0 Then
            GearY3 = "+" & cntGear.lblGear3LocationYVal.Text
        Else
            GearY3 = cntGear.lblGear3LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear3LocationZVal.Text) >= 0 Then
            GearZ3 = "+" & cntGear.lblGear3LocationZVal.Text
        Else
            GearZ3 = cntGear.lblGear3LocationZVal.Text
        End If
        If CDbl(cntGear.lblGear3RngVal.Text) >= 0 Then
            GearRngVal3 = "+" & cntGear.lblGear3RngVal.Text
        Else
            GearRngVal3 = cntGear.lblGear3RngVal.Text
        End If
        tmpTxt3 = Me.cntGear.txtGear3Location.Text
        tmpInt = GearX.Length - GearX3.Length
        Pad = getSpaces(MLen, tmpInt)
        tmpInt = GearY.Length - GearY3.Length
        Pad1 = getSpaces(MLen, tmpInt)
        tmpInt = GearZ.Length - GearZ3.Length
        Pad2 = getSpaces(MLen, tmpInt)
        tmpInt = GearRngVal.Length - GearRngVal3.Length
        Pad3 = getSpaces(MLen, tmpInt)

        TxtFile(NumLines) = Pad & GearX3 & Pad1 & GearY3 & Pad2 & GearZ3 & Pad3 & GearRngVal3
        If Not tmpTxt3 = "" Then
            TxtFile(NumLines) &= " # " & tmpTxt3
        End If
        NumLines = NumLines + 1

        ' Gear 4 is written only for counts above 3, gear 5 only above 4, and gear 6 only above 5.
        If cntGear.numNrGear.Value > 3 Then
            If CDbl(cntGear.lblGear4LocationXVal.Text) >= 0 Then
                GearX4 = "+" & cntGear.lblGear4LocationXVal.Text
            Else
                GearX4 = cntGear.lblGear4LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear4LocationYVal.Text) >= 0 Then
                GearY4 = "+" & cntGear.lblGear4LocationYVal.Text
            Else
                GearY4 = cntGear.lblGear4LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear4LocationZVal.Text) >= 0 Then
                GearZ4 = "+" & cntGear.lblGear4LocationZVal.Text
            Else
                GearZ4 = cntGear.lblGear4LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear4RngVal.Text) >= 0 Then
                GearRngVal4 = "+" & cntGear.lblGear4RngVal.Text
            Else
                GearRngVal4 = cntGear.lblGear4RngVal.Text
            End If
            tmpTxt4 = Me.cntGear.txtGear4Location.Text
            tmpInt = GearX.Length - GearX4.Length
            Pad = getSpaces(MLen, tmpInt)
            tmpInt = GearY.Length - GearY4.Length
            Pad1 = getSpaces(MLen, tmpInt)
            tmpInt = GearZ.Length - GearZ4.Length
            Pad2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal4.Length
            Pad4 = getSpaces(MLen, tmpInt)

            TxtFile(NumLines) = Pad & GearX4 & Pad1 & GearY4 & Pad2 & GearZ4 & Pad4 & GearRngVal4
            If Not tmpTxt4 = "" Then
                TxtFile(NumLines) += " # " & tmpTxt4
            End If
            NumLines = NumLines + 1
        End If

        If cntGear.numNrGear.Value > 4 Then
            If CDbl(cntGear.lblGear5LocationXVal.Text) >= 0 Then
                GearX5 = "+" & cntGear.lblGear5LocationXVal.Text
            Else
                GearX5 = cntGear.lblGear5LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear5LocationYVal.Text) >= 0 Then
                GearY5 = "+" & cntGear.lblGear5LocationYVal.Text
            Else
                GearY5 = cntGear.lblGear5LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear5LocationZVal.Text) >= 0 Then
                GearZ5 = "+" & cntGear.lblGear5LocationZVal.Text
            Else
                GearZ5 = cntGear.lblGear5LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear5RngVal.Text) >= 0 Then
                GearRngVal5 = "+" & cntGear.lblGear5RngVal.Text
            Else
                GearRngVal5 = cntGear.lblGear5RngVal.Text
            End If
            tmpTxt5 = Me.cntGear.txtGear5Location.Text
            tmpInt = GearX.Length - GearX5.Length
            Pad = getSpaces(MLen, tmpInt)
            tmpInt = GearY.Length - GearY5.Length
            Pad1 = getSpaces(MLen, tmpInt)
            tmpInt = GearZ.Length - GearZ5.Length
            Pad2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal5.Length
            Pad5 = getSpaces(MLen, tmpInt)

            TxtFile(NumLines) = Pad & GearX5 & Pad1 & GearY5 & Pad2 & GearZ5 & Pad5 & GearRngVal5
            If Not tmpTxt5 = "" Then
                TxtFile(NumLines) += " # " & tmpTxt5
            End If
            NumLines = NumLines + 1
        End If

        If cntGear.numNrGear.Value > 5 Then
            If CDbl(cntGear.lblGear6LocationXVal.Text) >= 0 Then
                GearX6 = "+" & cntGear.lblGear6LocationXVal.Text
            Else
                GearX6 = cntGear.lblGear6LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear6LocationYVal.Text) >= 0 Then
                GearY6 = "+" & cntGear.lblGear6LocationYVal.Text
            Else
                GearY6 = cntGear.lblGear6LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear6LocationZVal.Text) >= 0 Then
                GearZ6 = "+" & cntGear.lblGear6LocationZVal.Text
            Else
                GearZ6 = cntGear.lblGear6LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear6RngVal.Text) >= 0 Then
                GearRngVal6 = "+" & cntGear.lblGear6RngVal.Text
            Else
                GearRngVal6 = cntGear.lblGear6RngVal.Text
            End If
            tmpTxt6 = Me.cntGear.txtGear6Location.Text
            tmpInt = GearX.Length - GearX6.Length
            Pad = getSpaces(MLen, tmpInt)
            tmpInt = GearY.Length - GearY6.Length
            Pad1 = getSpaces(MLen, tmpInt)
            tmpInt = GearZ.Length - GearZ6.Length
            Pad2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal6.Length
            Pad6 = getSpaces(MLen, tmpInt)

            TxtFile(NumLines) = Pad & GearX6 & Pad1 & GearY6 & Pad2 & GearZ6 & Pad6 & GearRngVal6
            If Not tmpTxt6 = "" Then
                TxtFile(NumLines) += " # " & tmpTxt6
            End If
            NumLines = NumLines + 1
        End If

        ' Gears 7 and 8 are written like gear 6, each value signed.
        Dim Gear78 As Control(,) = {{cntGear.lblGear7LocationXVal, cntGear.lblGear7LocationYVal, cntGear.lblGear7LocationZVal, cntGear.lblGear7RngVal, cntGear.txtGear7Location}, _
                                    {cntGear.lblGear8LocationXVal, cntGear.lblGear8LocationYVal, cntGear.lblGear8LocationZVal, cntGear.lblGear8RngVal, cntGear.txtGear8Location}}
        ' Gear1Cols keeps gear 1's four column strings, so the rows for gears 7 and 8 pad against
        ' them just as gears 2 to 6 do.
        Dim Gear1Cols() As String = {GearX, GearY, GearZ, GearRngVal}
        ' The upper bound is the gear count minus 7. A count of 6 or less gives an empty loop, 7
        ' writes only gear 7, and 8 writes gears 7 and 8 from rows 0 and 1 of Gear78.
        For n As Integer = 0 To CInt(cntGear.numNrGear.Value) - 7
            TxtFile(NumLines) = ""
            For m As Integer = 0 To 3
                ' CDbl reads the label text only to pick the prefix, while the text itself is
                ' written unchanged.
                tmpStr = If(CDbl(Gear78(n, m).Text) >= 0, "+", "") & Gear78(n, m).Text
                ' Each column, the first one included, gets its own pad from getSpaces. The row
                ' therefore has the same layout as the Pad & X & Pad1 & Y & Pad2 & Z & Pad3 &
                ' range rows above.
                TxtFile(NumLines) &= getSpaces(MLen, Gear1Cols(m).Length - tmpStr.Length) & tmpStr
            Next
            ' Column 4 of Gear78 is the location text box, added as a "#" comment only when it is
            ' not empty.
            If Not Gear78(n, 4).Text = "" Then TxtFile(NumLines) &= " # " & Gear78(n, 4).Text
            NumLines = NumLines + 1
        Next

        'Airframe//Physical
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "# Physical data"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#-----------------------------------------------------"
        NumLines = NumLines + 1

        ' Physical values take their sign from the control's Value and are written divided by ten.
        ' A CG of -25 becomes "-2.500000" and 25 becomes "+2.500000".
        If Me.cntAircraft.numCg.Value >= 0 Then
            tmpStr = "+" & Format(cntAircraft.numCg.Value / 10, "#0.000000")
        Else
            tmpStr = Format(cntAircraft.numCg.Value / 10, "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtCg.Text
        NumLines = NumLines + 1

        'Calculate and insert Length
        If Me.cntAircraft.numLength.Value >= 0 Then
            tmpStr = "+" & Format(cntAircraft.numLength.Value / 10, "#0.000000")
        Else
            tmpStr = Format(cntAircraft.numLength.Value / 10, "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtLength.Text
        NumLines = NumLines + 1

        'Calculate and insert Span
        If Me.cntAircraft.numSpan.Value >= 0 Then
            ' Span, fuselage radius and tail height parse the control's displayed Text with CDbl,
            ' while the sign test uses its Value.
            tmpStr = "+" & Format((CDbl(cntAircraft.numSpan.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numSpan.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtSpan.Text
        NumLines = NumLines + 1

        'Calculate and insert FuselageRadius
        If Me.cntAircraft.numFusRadius.Value >= 0 Then
            tmpStr = "+" & Format((CDbl(cntAircraft.numFusRadius.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numFusRadius.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtFusRadius.Text
        NumLines = NumLines + 1

        'Calculate and insert Tail Height
        If Me.cntAircraft.numTailHeight.Value >= 0 Then
            tmpStr = "+" & Format((CDbl(cntAircraft.numTailHeight.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numTailHeight.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        Pad = getSpaces(MLen, tmpInt)
        TxtFile(NumLines) = Pad & tmpStr & "  # " & cntAircraft.txtTailHeight.Text
        NumLines = NumLines + 1

        'Close Airframe Space
        TxtFile(NumLines) = "#"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "# End of Airframe data"
        NumLines = NumLines + 1
        TxtFile(NumLines) = "#"
        NumLines = NumLines + 1

        ' Resize drops the unused slots, so the join writes exactly NumLines lines. Each ends with
        ' vbNewLine, which lets SaveOldFile append the next section directly.
        Array.Resize(TxtFile, NumLines)
        'Output TxtFile to StrFile
        For i = 0 To NumLines - 1
            StrFile = StrFile & TxtFile(i) & vbNewLine
        Next i

        ' The returned text ends with the "# End of Airframe data" block and a final newline.
        Return StrFile

    End Function

End Class
