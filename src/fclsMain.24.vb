Option Explicit On
Option Strict Off

Imports System.IO

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************************
    '   Saves File
    '*************************************************************************************************************************
    Private Sub SaveOldFile(ByVal Overwrite As Boolean)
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
            MessageBox.Show("Number of Engines are not correct, please check." & vbNewLine & "File has not been saved.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        Cursor = Cursors.WaitCursor

        txtAllCmt = ""
        NrCmt = 0
        ReDim TxtLine(100)

        'Insert Header
        TxtLine(NrCmt) = "# Title: " & Me.txtTitle.Text
        NrCmt += 1
        TxtLine(NrCmt) = "# Author: " & Me.txtAuthor.Text
        NrCmt += 1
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
            If NrCmt = 100 Then Exit For
            cmtLine = Trim(txtFirstComment.Lines(i))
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
        Array.Resize(TxtLine, NrCmt)

        txtAllCmt = ""
        For j = 0 To NrCmt - 1
            txtAllCmt = txtAllCmt & TxtLine(j) & vbNewLine
        Next

        Try
            'Inserts Airframe
            txtAll = txtAllCmt
            txtAirframe = CreateAirframe()
            If txtAirframe = "" Then
                Cursor = Cursors.Arrow
                Exit Sub
            End If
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
            txtAll = txtAll & CreateNotIncudedAdditionals()

            txtAll = txtAll & "#" & vbNewLine
            txtAll = txtAll & "# End of Additional" & vbNewLine
            txtAll = txtAll & "#" & vbNewLine

            txtAll = txtAll & "END OF DATA"

            If Overwrite Then
                TxtName = txtFilename.Text
            Else
                TxtName = ProgramPath & "\" & Path.GetFileName(txtFilename.Text)
            End If
            oWrite = File.CreateText(TxtName)
            oWrite.Write(txtAll)
            oWrite.Flush()
            oWrite.Close()
            Cursor = Cursors.Arrow
            MessageBox.Show("File saved to: " & TxtName)
        Catch ex As Exception
            Cursor = Cursors.Arrow
            MsgBox("File could not be created or written to." _
            & vbNewLine & "Please verify that the filename is correct, and that " _
            & "you have write permissions for the desired directory." _
            & vbNewLine & vbNewLine & "Exception: " & ex.Message)
        Finally
            If oWrite IsNot Nothing Then oWrite.Close()
        End Try
        Cursor = Cursors.Arrow

    End Sub

    Private Function CreateAirframe() As String
        Dim TxtFile() As String
        Dim GearLocation2 As String, GearLocation3 As String
        Dim GearLocation4 As Object, GearLocation5 As Object, GearLocation6 As Object
        Dim GearRngVal As String, GearRngVal2 As String, GearRngVal3 As String
        Dim GearRngVal4 As Object, GearRngVal5 As Object, GearRngVal6 As Object
        Dim PosStr2 As String, PosStr3 As String
        Dim PosStr4 As Object, PosStr5 As Object, PosStr6 As Object
        Dim CGStr2 As String, CGStr3 As String
        Dim CGStr4 As Object, CGStr5 As Object, CGStr6 As Object
        Dim MWord4 As Object, MWord5 As Object, MWord6 As Object
        Dim tmpTxt2 As String, tmpTxt3 As String
        Dim tmpTxt4 As Object, tmpTxt5 As Object, tmpTxt6 As Object
        Dim tmpInt As Integer
        Dim MLen As Integer, PadLen As Integer, PosLen As Integer
        Dim NumCmt As Integer
        Dim tmpStr As String
        Dim MWord As String
        Dim i As Integer
        Dim StrFile As String
        Dim PosStr As String, GearLocationVal As String
        Dim CGStr As String

        StrFile = ""

        'List Airframe Parameters
        ReDim TxtFile(100)
        NumCmt = 0
        TxtFile(NumCmt) = "#"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "# SIMULATION INPUT PANEL"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "# INPUT MASS AND GEOMETRIC PROPERTIES"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numEmptyWeight.Value, "#0.000000")
        PosLen = tmpStr.Length
        tmpInt = 0
        MWord = ""
        MLen = 9
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtEmptyWeight.Text
        NumCmt = NumCmt + 1

        'AirFrame//RefArea
        If IsNumeric(Me.cntAircraft.lblRefAreaVal.Text) Then
            tmpStr = "+" & Format((cntAircraft.numRefArea.Value / 10), "#0.000000")
            PadLen = tmpStr.Length
            tmpInt = PosLen - PadLen
            MWord = getSpaces(MLen, tmpInt)
            TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtRefArea.Text
        Else
            MessageBox.Show("Reference Area is not a valid number." & vbNewLine & "File NOT saved")
            Return ""
        End If
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numInternalFuel.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtInternalFuel.Text
        NumCmt = NumCmt + 1

        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "# ANGLE OF ATTACK AND SIDESLIP LIMITS"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numAoaMax.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtAoaMax.Text
        NumCmt = NumCmt + 1

        tmpStr = Format(cntAircraft.numAoaMin.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtAoaMin.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numBetaMax.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtBetaMax.Text
        NumCmt = NumCmt + 1

        tmpStr = Format(cntAircraft.numBetaMin.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtBetaMin.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numMaxG.Value / 10, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtMaxG.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numMaxRoll.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtMaxRoll.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numMinVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtMinVcas.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numMaxVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtMaxVcas.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAircraft.numCornerVcas.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtCornerVcas.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntAi.numThetaMax.Value / 10, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAi.txtThetaMax.Text
        NumCmt = NumCmt + 1

        tmpStr = "+" & Format(cntGear.numNrGear.Value, "#0.000000")
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntGear.txtNrGear.Text
        NumCmt = NumCmt + 1

        TxtFile(NumCmt) = "#"
        NumCmt = NumCmt + 1

        'Insert Gear Locations data
        Dim tmpTxt As String

        MWord = getSpaces(MLen, 0)
        Dim MWord1 As String = MWord
        Dim MWord2 As String = MWord
        Dim MWord3 As String = MWord

        TxtFile(NumCmt) = "#Gear    xPos [ft] " & MWord1 & "yPos [ft]" & MWord2 & "zPos [ft]" & MWord3 & "Extent [deg]"
        NumCmt = NumCmt + 1

        If CDbl(Me.cntGear.lblGear1LocationXVal.Text) >= 0 Then
            GearLocationVal = "+" & Me.cntGear.lblGear1LocationXVal.Text
        Else
            GearLocationVal = Me.cntGear.lblGear1LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear1LocationYVal.Text) >= 0 Then
            PosStr = "+" & cntGear.lblGear1LocationYVal.Text
        Else
            PosStr = cntGear.lblGear1LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear1LocationZVal.Text) >= 0 Then
            CGStr = "+" & cntGear.lblGear1LocationZVal.Text
        Else
            CGStr = cntGear.lblGear1LocationZVal.Text
        End If
        If CDbl(Me.cntGear.lblGear1RngVal.Text) >= 0 Then
            GearRngVal = "+" & Me.cntGear.lblGear1RngVal.Text
        Else
            GearRngVal = Me.cntGear.lblGear1RngVal.Text
        End If
        tmpTxt = Me.cntGear.txtGear1Location.Text
        TxtFile(NumCmt) = MWord & GearLocationVal & MWord1 & PosStr & MWord2 & CGStr & MWord3 & GearRngVal
        If Not tmpTxt = "" Then
            TxtFile(NumCmt) &= " # " & tmpTxt
        End If
        NumCmt = NumCmt + 1

        If CDbl(cntGear.lblGear2LocationXVal.Text) >= 0 Then
            GearLocation2 = "+" & cntGear.lblGear2LocationXVal.Text
        Else
            GearLocation2 = cntGear.lblGear2LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear2LocationYVal.Text) >= 0 Then
            PosStr2 = "+" & cntGear.lblGear2LocationYVal.Text
        Else
            PosStr2 = cntGear.lblGear2LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear2LocationZVal.Text) >= 0 Then
            CGStr2 = "+" & cntGear.lblGear2LocationZVal.Text
        Else
            CGStr2 = cntGear.lblGear2LocationZVal.Text
        End If
        If CDbl(cntGear.lblGear2RngVal.Text) >= 0 Then
            GearRngVal2 = "+" & cntGear.lblGear2RngVal.Text
        Else
            GearRngVal2 = cntGear.lblGear2RngVal.Text
        End If

        tmpTxt2 = Me.cntGear.txtGear2Location.Text
        tmpInt = GearLocationVal.Length - GearLocation2.Length
        MWord = getSpaces(MLen, tmpInt)
        tmpInt = PosStr.Length - PosStr2.Length
        MWord1 = getSpaces(MLen, tmpInt)
        tmpInt = CGStr.Length - CGStr2.Length
        MWord2 = getSpaces(MLen, tmpInt)
        tmpInt = GearRngVal.Length - GearRngVal2.Length
        MWord3 = getSpaces(MLen, tmpInt)

        TxtFile(NumCmt) = MWord & GearLocation2 & MWord1 & PosStr2 & MWord2 & CGStr2 & MWord3 & GearRngVal2
        If Not tmpTxt2 = "" Then
            TxtFile(NumCmt) &= " # " & tmpTxt2
        End If
        NumCmt = NumCmt + 1

        If CDbl(cntGear.lblGear3LocationXVal.Text) >= 0 Then
            GearLocation3 = "+" & cntGear.lblGear3LocationXVal.Text
        Else
            GearLocation3 = cntGear.lblGear3LocationXVal.Text
        End If
        If CDbl(cntGear.lblGear3LocationYVal.Text) >= 0 Then
            PosStr3 = "+" & cntGear.lblGear3LocationYVal.Text
        Else
            PosStr3 = cntGear.lblGear3LocationYVal.Text
        End If
        If CDbl(cntGear.lblGear3LocationZVal.Text) >= 0 Then
            CGStr3 = "+" & cntGear.lblGear3LocationZVal.Text
        Else
            CGStr3 = cntGear.lblGear3LocationZVal.Text
        End If
        If CDbl(cntGear.lblGear3RngVal.Text) >= 0 Then
            GearRngVal3 = "+" & cntGear.lblGear3RngVal.Text
        Else
            GearRngVal3 = cntGear.lblGear3RngVal.Text
        End If
        tmpTxt3 = Me.cntGear.txtGear3Location.Text
        tmpInt = GearLocationVal.Length - GearLocation3.Length
        MWord = getSpaces(MLen, tmpInt)
        tmpInt = PosStr.Length - PosStr3.Length
        MWord1 = getSpaces(MLen, tmpInt)
        tmpInt = CGStr.Length - CGStr3.Length
        MWord2 = getSpaces(MLen, tmpInt)
        tmpInt = GearRngVal.Length - GearRngVal3.Length
        MWord3 = getSpaces(MLen, tmpInt)

        TxtFile(NumCmt) = MWord & GearLocation3 & MWord1 & PosStr3 & MWord2 & CGStr3 & MWord3 & GearRngVal3
        If Not tmpTxt3 = "" Then
            TxtFile(NumCmt) &= " # " & tmpTxt3
        End If
        NumCmt = NumCmt + 1

        If cntGear.numNrGear.Value > 3 Then
            If CDbl(cntGear.lblGear4LocationXVal.Text) >= 0 Then
                GearLocation4 = "+" & cntGear.lblGear4LocationXVal.Text
            Else
                GearLocation4 = cntGear.lblGear4LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear4LocationYVal.Text) >= 0 Then
                PosStr4 = "+" & cntGear.lblGear4LocationYVal.Text
            Else
                PosStr4 = cntGear.lblGear4LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear4LocationZVal.Text) >= 0 Then
                CGStr4 = "+" & cntGear.lblGear4LocationZVal.Text
            Else
                CGStr4 = cntGear.lblGear4LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear4RngVal.Text) >= 0 Then
                GearRngVal4 = "+" & cntGear.lblGear4RngVal.Text
            Else
                GearRngVal4 = cntGear.lblGear4RngVal.Text
            End If
            tmpTxt4 = Me.cntGear.txtGear4Location.Text
            tmpInt = GearLocationVal.Length - GearLocation4.Length
            MWord = getSpaces(MLen, tmpInt)
            tmpInt = PosStr.Length - PosStr4.Length
            MWord1 = getSpaces(MLen, tmpInt)
            tmpInt = CGStr.Length - CGStr4.Length
            MWord2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal4.Length
            MWord4 = getSpaces(MLen, tmpInt)

            TxtFile(NumCmt) = MWord & GearLocation4 & MWord1 & PosStr4 & MWord2 & CGStr4 & MWord4 & GearRngVal4
            If Not tmpTxt4 = "" Then
                TxtFile(NumCmt) += " # " & tmpTxt4
            End If
            NumCmt = NumCmt + 1
        End If

        If cntGear.numNrGear.Value > 4 Then
            If CDbl(cntGear.lblGear5LocationXVal.Text) >= 0 Then
                GearLocation5 = "+" & cntGear.lblGear5LocationXVal.Text
            Else
                GearLocation5 = cntGear.lblGear5LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear5LocationYVal.Text) >= 0 Then
                PosStr5 = "+" & cntGear.lblGear5LocationYVal.Text
            Else
                PosStr5 = cntGear.lblGear5LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear5LocationZVal.Text) >= 0 Then
                CGStr5 = "+" & cntGear.lblGear5LocationZVal.Text
            Else
                CGStr5 = cntGear.lblGear5LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear5RngVal.Text) >= 0 Then
                GearRngVal5 = "+" & cntGear.lblGear5RngVal.Text
            Else
                GearRngVal5 = cntGear.lblGear5RngVal.Text
            End If
            tmpTxt5 = Me.cntGear.txtGear5Location.Text
            tmpInt = GearLocationVal.Length - GearLocation5.Length
            MWord = getSpaces(MLen, tmpInt)
            tmpInt = PosStr.Length - PosStr5.Length
            MWord1 = getSpaces(MLen, tmpInt)
            tmpInt = CGStr.Length - CGStr5.Length
            MWord2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal5.Length
            MWord5 = getSpaces(MLen, tmpInt)

            TxtFile(NumCmt) = MWord & GearLocation5 & MWord1 & PosStr5 & MWord2 & CGStr5 & MWord5 & GearRngVal5
            If Not tmpTxt5 = "" Then
                TxtFile(NumCmt) += " # " & tmpTxt5
            End If
            NumCmt = NumCmt + 1
        End If

        If cntGear.numNrGear.Value > 5 Then
            If CDbl(cntGear.lblGear6LocationXVal.Text) >= 0 Then
                GearLocation6 = "+" & cntGear.lblGear6LocationXVal.Text
            Else
                GearLocation6 = cntGear.lblGear6LocationXVal.Text
            End If
            If CDbl(cntGear.lblGear6LocationYVal.Text) >= 0 Then
                PosStr6 = "+" & cntGear.lblGear6LocationYVal.Text
            Else
                PosStr6 = cntGear.lblGear6LocationYVal.Text
            End If
            If CDbl(cntGear.lblGear6LocationZVal.Text) >= 0 Then
                CGStr6 = "+" & cntGear.lblGear6LocationZVal.Text
            Else
                CGStr6 = cntGear.lblGear6LocationZVal.Text
            End If
            If CDbl(cntGear.lblGear6RngVal.Text) >= 0 Then
                GearRngVal6 = "+" & cntGear.lblGear6RngVal.Text
            Else
                GearRngVal6 = cntGear.lblGear6RngVal.Text
            End If
            tmpTxt6 = Me.cntGear.txtGear6Location.Text
            tmpInt = GearLocationVal.Length - GearLocation6.Length
            MWord = getSpaces(MLen, tmpInt)
            tmpInt = PosStr.Length - PosStr6.Length
            MWord1 = getSpaces(MLen, tmpInt)
            tmpInt = CGStr.Length - CGStr6.Length
            MWord2 = getSpaces(MLen, tmpInt)
            tmpInt = GearRngVal.Length - GearRngVal6.Length
            MWord6 = getSpaces(MLen, tmpInt)

            TxtFile(NumCmt) = MWord & GearLocation6 & MWord1 & PosStr6 & MWord2 & CGStr6 & MWord6 & GearRngVal6
            If Not tmpTxt6 = "" Then
                TxtFile(NumCmt) += " # " & tmpTxt6
            End If
            NumCmt = NumCmt + 1
        End If

        ' Gears 7 and 8 are written like gear 6, each value signed.
        Dim Gear78 As Control(,) = {{cntGear.lblGear7LocationXVal, cntGear.lblGear7LocationYVal, cntGear.lblGear7LocationZVal, cntGear.lblGear7RngVal, cntGear.txtGear7Location}, _
                                    {cntGear.lblGear8LocationXVal, cntGear.lblGear8LocationYVal, cntGear.lblGear8LocationZVal, cntGear.lblGear8RngVal, cntGear.txtGear8Location}}
        Dim Gear1Cols() As String = {GearLocationVal, PosStr, CGStr, GearRngVal}
        For n As Integer = 0 To CInt(cntGear.numNrGear.Value) - 7
            TxtFile(NumCmt) = ""
            For m As Integer = 0 To 3
                tmpStr = If(CDbl(Gear78(n, m).Text) >= 0, "+", "") & Gear78(n, m).Text
                TxtFile(NumCmt) &= getSpaces(MLen, Gear1Cols(m).Length - tmpStr.Length) & tmpStr
            Next
            If Not Gear78(n, 4).Text = "" Then TxtFile(NumCmt) &= " # " & Gear78(n, 4).Text
            NumCmt = NumCmt + 1
        Next

        'Airframe//Physical
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "# Physical data"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#-----------------------------------------------------"
        NumCmt = NumCmt + 1

        If Me.cntAircraft.numCg.Value >= 0 Then
            tmpStr = "+" & Format(cntAircraft.numCg.Value / 10, "#0.000000")
        Else
            tmpStr = Format(cntAircraft.numCg.Value / 10, "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtCg.Text
        NumCmt = NumCmt + 1

        'Calculate and insert Length
        If Me.cntAircraft.numLength.Value >= 0 Then
            tmpStr = "+" & Format(cntAircraft.numLength.Value / 10, "#0.000000")
        Else
            tmpStr = Format(cntAircraft.numLength.Value / 10, "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtLength.Text
        NumCmt = NumCmt + 1

        'Calculate and insert Span
        If Me.cntAircraft.numSpan.Value >= 0 Then
            tmpStr = "+" & Format((CDbl(cntAircraft.numSpan.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numSpan.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtSpan.Text
        NumCmt = NumCmt + 1

        'Calculate and insert FuselageRadius
        If Me.cntAircraft.numFusRadius.Value >= 0 Then
            tmpStr = "+" & Format((CDbl(cntAircraft.numFusRadius.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numFusRadius.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtFusRadius.Text
        NumCmt = NumCmt + 1

        'Calculate and insert Tail Height
        If Me.cntAircraft.numTailHeight.Value >= 0 Then
            tmpStr = "+" & Format((CDbl(cntAircraft.numTailHeight.Text) / 10), "#0.000000")
        Else
            tmpStr = Format((CDbl(cntAircraft.numTailHeight.Text) / 10), "#0.000000")
        End If
        PadLen = tmpStr.Length
        tmpInt = PosLen - PadLen
        MWord = getSpaces(MLen, tmpInt)
        TxtFile(NumCmt) = MWord & tmpStr & "  # " & cntAircraft.txtTailHeight.Text
        NumCmt = NumCmt + 1

        'Close Airframe Space
        TxtFile(NumCmt) = "#"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "# End of Airframe data"
        NumCmt = NumCmt + 1
        TxtFile(NumCmt) = "#"
        NumCmt = NumCmt + 1

        Array.Resize(TxtFile, NumCmt)
        'Output TxtFile to StrFile
        For i = 0 To NumCmt - 1
            StrFile = StrFile & TxtFile(i) & vbNewLine
        Next i

        Return StrFile

    End Function

End Class
