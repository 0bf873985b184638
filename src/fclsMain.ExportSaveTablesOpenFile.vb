' Writes the wing lift and drag, fuel-flow and roll tables from their grids to plain text files,
' and loads an aircraft data file together with its "_afm" companion into line arrays for the
' section readers. Each Save routine builds the whole text in memory from grid cells starting at
' column 2, then writes it in one go and reports either the path or the exception message.
' OpenFile fills arrLines, arrCheck and arrAFMLines before anything parses them, then runs the
' readers in a fixed order, each inside its own Try, so one bad section only shows a warning.
' Afterwards CheckForUnused collects the non-blank lines from idxAdditional on whose arrCheck slot
' is still zero.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Save Small Files"

    ''' <summary>
    ''' Passes the text from CreateRollData with the name "Roll", so the file ends in "_Roll.txt"
    ''' and goes through ProgramFile. This is a different file from the Roll.txt that SaveRoll
    ''' writes directly under ProgramPath.
    ''' </summary>
    Private Sub ExportRoll()
        ExportText(CreateRollData(), "Roll")
    End Sub

    ''' <summary>
    ''' Writes ExportString to ProgramPath\&lt;title&gt;_&lt;Name&gt;.txt and reports either the saved
    ''' path or the exception message.
    ''' </summary>
    Private Sub ExportText(ByVal ExportString As String, ByVal Name As String)
        ' Declared outside the Try so the Catch can see whether the writer was ever created and
        ' dispose it only then.
        Dim FileWriter As System.IO.StreamWriter = Nothing

        Try

            ' The same ProgramFile call is repeated in the success message, so both calls must
            ' give the same path for the message to name the file that was written.
            FileWriter = System.IO.File.CreateText(ProgramFile(txtTitle.Text, "_" & Name & ".txt"))

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            ' Close on the success path releases the file. If CreateText fails, FileWriter is
            ' still Nothing and the Catch skips Dispose.
            FileWriter.Close()
            MessageBox.Show(Name & " data saved to: " & ProgramFile(txtTitle.Text, "_" & Name & ".txt"))
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveCL()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        ' Rows of dgvWingCl are Mach numbers, indexed by i. Cells from index 2 onward are
        ' angle-of-attack values, indexed by j.
        Dim j As Integer

        For i = 0 To WingNrMach - 1
            For j = 0 To WingNrAlpha - 1
                ' Concatenating a cell whose Value is Nothing adds an empty string, so an empty
                ' cell still writes its leading space.
                ExportString += " " & dgvWingCl.Rows(i).Cells(j + 2).Value

                ' Inserts a line break after the 16th and the 32nd value of each Mach row only.
                ' With WingNrAlpha = 40, one row is traced here. Values 0–15 form the first line
                ' and 16–31 the second. Values 32–39 are then followed directly by the first value
                ' of the next Mach row, because no break is written at the end of a row.
                If j = 15 Or j = 31 Then
                    ExportString += vbCrLf
                End If

            Next
        Next

        Try

            ' CreateText overwrites any existing CL.txt under ProgramPath.
            FileWriter = System.IO.File.CreateText(ProgramPath & "\CL.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("CL table saved to: " & ProgramPath & "\CL.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveCD()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        Dim j As Integer

        For i = 0 To WingNrMach - 1
            ' Each Mach number gets its own block: a "# Mach: " header holding WingMach(i), one
            ' line of drag values, then a line holding only "#".
            ExportString += "# Mach: " & WingMach(i) & vbCrLf

            For j = 0 To WingNrAlpha - 1
                ' Row i supplies this Mach's values. Columns from index 2 are the angle-of-attack
                ' points.
                ExportString += " " & dgvWingCd.Rows(i).Cells(j + 2).Value
            Next
            ExportString += vbCrLf + "#" + vbCrLf
        Next

        Try

            FileWriter = System.IO.File.CreateText(ProgramPath & "\CD.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("CD table saved to: " & ProgramPath & "\CD.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveFF1()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        Dim j As Integer

        ' The outer loop walks altitudes (grid rows) and the inner loop walks Mach points (columns
        ' from 2). Each block is headed by "# ALT: " and ThrustAlt(i).
        For i = 0 To ThrustNrAlt - 1
            ExportString += "# ALT: " & ThrustAlt(i) & vbCrLf

            For j = 0 To ThrustNrMach - 1
                ExportString += " " & dgvFuelFlow1.Rows(i).Cells(j + 2).Value
            Next
            ExportString += vbCrLf + "#" + vbCrLf
        Next

        Try

            ' Idle fuel flow comes from dgvFuelFlow1. SaveFF2 and SaveFF3 use the same layout but
            ' read other grids and write other file names.
            FileWriter = System.IO.File.CreateText(ProgramPath & "\FuelFlow1_Idle.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("FuelFlow1 table saved to: " & ProgramPath & "\FuelFlow1_Idle.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveFF2()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        Dim j As Integer

        ' Same altitude-by-Mach block layout as SaveFF1, but taken from dgvFuelFlow2 and written
        ' to FuelFlow2_Mil.txt.
        For i = 0 To ThrustNrAlt - 1
            ExportString += "# ALT: " & ThrustAlt(i) & vbCrLf

            For j = 0 To ThrustNrMach - 1
                ExportString += " " & dgvFuelFlow2.Rows(i).Cells(j + 2).Value
            Next
            ExportString += vbCrLf + "#" + vbCrLf
        Next

        Try

            FileWriter = System.IO.File.CreateText(ProgramPath & "\FuelFlow2_Mil.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("FuelFlow2 table saved to: " & ProgramPath & "\FuelFlow2_Mil.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveFF3()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        Dim j As Integer

        ' Same altitude-by-Mach block layout as SaveFF1, but taken from dgvFuelFlow3 and written
        ' to FuelFlow3_AB.txt.
        For i = 0 To ThrustNrAlt - 1
            ExportString += "# ALT: " & ThrustAlt(i) & vbCrLf

            For j = 0 To ThrustNrMach - 1
                ExportString += " " & dgvFuelFlow3.Rows(i).Cells(j + 2).Value
            Next
            ExportString += vbCrLf + "#" + vbCrLf
        Next

        Try

            FileWriter = System.IO.File.CreateText(ProgramPath & "\FuelFlow3_AB.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("FuelFlow3 table saved to: " & ProgramPath & "\FuelFlow3_AB.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub

    Private Sub SaveRoll()
        Dim FileWriter As System.IO.StreamWriter = Nothing
        Dim ExportString As String = ""
        Dim i As Integer = 0
        Dim j As Integer

        ' The roll table is written transposed. Each block is one alpha, taken from grid column i
        ' + 2, and lists the values down the Qbar rows.
        For i = 0 To RollNrAlpha - 1
            ExportString += "# ALPHA: " & RollAlpha(i) & vbCrLf

            For j = 0 To RollNrQbar - 1
                ' Row index j is the Qbar point and column i + 2 is the alpha point. This is the
                ' reverse of the Mach-by-alpha indexing in the wing tables.
                ExportString += " " & dgvRoll.Rows(j).Cells(i + 2).Value
            Next
            ExportString += vbCrLf + "#" + vbCrLf
        Next

        Try

            FileWriter = System.IO.File.CreateText(ProgramPath & "\Roll.txt")

            FileWriter.Write(ExportString)
            FileWriter.Flush()
            FileWriter.Close()
            MessageBox.Show("Roll table saved to: " & ProgramPath & "\Roll.txt")
        Catch e As Exception
            If FileWriter IsNot Nothing Then FileWriter.Dispose()
            MsgBox("File could not be created or written to." & vbCrLf & _
                    "Please verify that the filename is correct, and that you have write permissions for the desired directory." _
                & vbCrLf & vbCrLf & "Exception: " & e.Message)
        End Try
    End Sub


#End Region
    '' This module is reading data to datagrid
    Private Sub OpenFile(ByVal FileName As String)
        ' The body of ResetChecks is empty, so this call changes no state.
        ResetChecks()

        Dim strAdvanced As String = ""
        Dim FileNameComplete As String

        If IO.File.Exists(FileName) Then
            ' The wait cursor is set only after the file is found. The missing-file branch exits
            ' with the cursor unchanged.
            Me.Cursor = Cursors.WaitCursor
            'Clear arrays if we are loading second afm
            If Not arrLines Is Nothing Then
                ' Clears the lines and checks left by a previously loaded file. Both arrays are
                ' then resized to zero below before reading starts.
                Array.Clear(arrLines, 0, arrLines.Length)
                Array.Clear(arrCheck, 0, arrCheck.Length)
            End If

            ' InStr returns the match position, and any non-zero value counts as True. Either name
            ' can be selected: "F16_afm.dat" gives base "F16.dat", and "F16.dat" gives companion
            ' "F16_afm.dat". Replace acts on the whole path string.
            If InStr(FileName, "_afm") Then
                strAdvanced = FileName
                FileNameComplete = Replace(FileName, "_afm", "")
            Else
                FileNameComplete = FileName
                strAdvanced = Replace(FileName, ".dat", "") & "_afm.dat"
            End If

            ' The airframe index is looked up from the base name without its extension, e.g.
            ' "F16", even when the companion file was the one selected.
            AirframeIdx = GetAirframeIdx(IO.Path.GetFileNameWithoutExtension(FileNameComplete))

            Dim CurrentFile As System.IO.FileStream
            Dim DataReader As System.IO.StreamReader
            ' FileShare.ReadWrite lets the file be opened while another process has it open for
            ' writing.
            CurrentFile = New System.IO.FileStream(FileNameComplete, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            DataReader = New System.IO.StreamReader(CurrentFile)
            Dim count As Integer = 0
            'Make sure myArray is empty 
            Array.Resize(arrLines, 0)
            Array.Resize(arrCheck, 0)

            Try
                Do While DataReader.EndOfStream = False
                    'Increase the length to the array by one 
                    Array.Resize(arrLines, arrLines.Length + 1)
                    Array.Resize(arrCheck, arrCheck.Length + 1)
                    'read Array into array 
                    count = arrLines.Length - 1
                    arrLines(count) = DataReader.ReadLine
                Loop
                CurrentFile.Close()
                ' The save button is enabled only when every line was read without an exception. A
                ' read error disables it.
                btnSaveFile.Enabled = True
            Catch ex As Exception
                MessageBox.Show("An error has occurred with reading the file " & ex.Message, "Open", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                CurrentFile.Close()
                btnSaveFile.Enabled = False
            End Try

            ' A second Close after one inside the Try is allowed on a FileStream.
            CurrentFile.Close()

        Else
            MessageBox.Show("File does not exists! " & FileName, "Caution", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Without a companion the Adv FM tab stays as ClearAdvFm leaves it.
        ClearAdvFm()
        'Here are reading the advanced file
        If IO.File.Exists(strAdvanced) Then
            'Open file in order to read avd data
            Dim CurrentFile As System.IO.FileStream
            Dim DataReader As System.IO.StreamReader
            ' The companion is read line by line into arrAFMLines in the same way. It has no check
            ' array, so CheckForUnused never looks at these lines.
            CurrentFile = New System.IO.FileStream(strAdvanced, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            DataReader = New System.IO.StreamReader(CurrentFile)
            Dim count As Integer = 0
            'Make sure myArray is empty
            Array.Resize(arrAFMLines, 0)

            Try
                Do While DataReader.EndOfStream = False
                    'Increase the length to the array by one 
                    Array.Resize(arrAFMLines, arrAFMLines.Length + 1)
                    'read Array into array
                    count = arrAFMLines.Length - 1
                    arrAFMLines(count) = DataReader.ReadLine
                Loop
                CurrentFile.Close()


            Catch ex As Exception
                MessageBox.Show("An error has occurred with reading the file " & ex.Message, "Open", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                CurrentFile.Close()

            End Try

            CurrentFile.Close()
            ' OpenAfm parses arrAFMLines, so it runs only after that array is filled and only when
            ' the companion file exists.
            OpenAfm()
        End If

        ' The base file is the one saved over, even when the advanced file was selected.
        txtFilename.Text = FileNameComplete

        'Get Title
        Dim cline As Integer

        ' Searches for "title" anywhere in a line, ignoring case, and takes the text that starts
        ' one past the position FirstColon returns. Every non-matching line resets the label to
        ' the selected file's name. So if no line matches, the name is what remains, and an empty
        ' file leaves the label unchanged.
        For cline = 0 To arrLines.Length - 1
            If InStr(LCase(arrLines(cline)), "title") Then
                lblAircraft.Text = Mid(arrLines(cline), FirstColon(arrLines(cline)) + 1)
                Exit For
            Else
                lblAircraft.Text = IO.Path.GetFileNameWithoutExtension(FileName)
            End If
        Next

        ' OpenAfm sets the Arrow cursor when it finishes, so the wait cursor is set again here for
        ' the long reader chain.
        Me.Cursor = Cursors.WaitCursor


        ' Clears the additional data before any reader runs.
        ClearAdditional()

        ' Each reader has its own Try so that one failure does not stop the sections after it. All
        ' of them parse the arrLines filled above.
        Try
            ReadFirstComment()
        Catch ex As Exception
            MessageBox.Show("Error in reading First Comments." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAirframeData()
        Catch ex As Exception
            MessageBox.Show("Error in reading Airframe data." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAeroData()
        Catch ex As Exception
            MessageBox.Show("Error in reading Aero data." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAeroDataPropulsion()
        Catch ex As Exception
            MessageBox.Show("Error in reading Aero data Propulsion." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAeroDataRoll()
        Catch ex As Exception
            MessageBox.Show("Error in reading Aero data Roll." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try


        Try
            ReadEngine()
        Catch ex As Exception
            MessageBox.Show("Error in reading Engine." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAuxNozzle()
        Catch ex As Exception
            MessageBox.Show("Error in reading Nozzle." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadIntakeRamp()
        Catch ex As Exception
            MessageBox.Show("Error in reading Intake Ramp." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadLimiters()
        Catch ex As Exception
            MessageBox.Show("Error in reading Limiters." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadVapor()
        Catch ex As Exception
            MessageBox.Show("Error in reading Vapor." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAircraft()
        Catch ex As Exception
            MessageBox.Show("Error in reading Aircraft data." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadFlightDynamics()
        Catch ex As Exception
            MessageBox.Show("Error in reading Flight Dynamics." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadFlaps()
        Catch ex As Exception
            MessageBox.Show("Error in reading Flaps." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadGear()
        Catch ex As Exception
            MessageBox.Show("Error in reading Gear." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadBrakes()
        Catch ex As Exception
            MessageBox.Show("Error in reading Brakes." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try


        Try
            ReadFuel()
        Catch ex As Exception
            MessageBox.Show("Error in reading Fuel." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadAvionics()
        Catch ex As Exception
            MessageBox.Show("Error in reading Avionics." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadCounter()
            ' SetNumOfDisp runs only when ReadCounter finished without throwing.
            Me.cntCounter.SetNumOfDisp()


        Catch ex As Exception
            MessageBox.Show("Error in reading Counter." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try


        Try
            ReadWeapons()
        Catch ex As Exception
            MessageBox.Show("Error in reading Weapons." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadSensors()
        Catch ex As Exception
            MessageBox.Show("Error in reading Sensors." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try


        Try
            ReadAiBehaviour()
        Catch ex As Exception
            MessageBox.Show("Error in reading AI Behaviour." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadSounds()
        Catch ex As Exception
            MessageBox.Show("Error in reading Sounds." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadSoundEngine()
        Catch ex As Exception
            MessageBox.Show("Error in reading Sound Engine." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadSoundAero()
        Catch ex As Exception
            MessageBox.Show("Error in reading Sound Aero." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadViews()
        Catch ex As Exception
            MessageBox.Show("Error in reading Views." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadLights()
        Catch ex As Exception
            MessageBox.Show("Error in reading Lights." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        Try
            ReadSpotLights()
        Catch ex As Exception
            MessageBox.Show("Error in reading Spot Lights." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try
        Try
            ' Exceptions from ReadComments are swallowed with no message.
            ReadComments()
        Catch ex As Exception

        End Try


        Try
            FillAcUsing()
        Catch ex As Exception
            ' Shows the raw exception text first, then the generic warning.
            MessageBox.Show(ex.Message.ToString)
            MessageBox.Show("Error in reading AC database." & vbCrLf & _
                            "Reverted to defaults.", "Warning", MessageBoxButtons.OK)
        End Try

        ' Checked after all readers have run, and only reported, never corrected.
        If Me.cntEngine.CheckEngines = False Then
            MessageBox.Show("Number of Engines are not correct, please check.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        'Check for key values not used.
        CheckForUnused()

        ' Restores the normal cursor at the end of a successful load.
        Me.Cursor = Cursors.Arrow

    End Sub
    ''' <summary>
    ''' Reads the advanced airframe section and then the advanced aero section from arrAFMLines. It
    ''' sets the Arrow cursor at the end, which is why OpenFile sets the wait cursor again
    ''' afterwards.
    ''' </summary>
    Private Sub OpenAfm()
        Me.Cursor = Cursors.WaitCursor

        ReadAdvAirframeData()
        ReadAdvAeroData()

        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub ResetChecks()
    End Sub

    ''' <summary>
    ''' Must run after the reader chain, because it treats every arrCheck slot that is still zero as
    ''' a line no reader consumed.
    ''' </summary>
    Private Sub CheckForUnused()

        ' Empties any list left from the previous load, so only this file's leftovers are
        ' collected.
        If Not IsNothing(arrNotIncudedAdditionals) Then
            Array.Clear(arrNotIncudedAdditionals, 0, arrNotIncudedAdditionals.Length)
            Array.Resize(arrNotIncudedAdditionals, 0)
        End If

        ' Lines before idxAdditional are never examined.
        Dim i As Integer = idxAdditional
        Dim TempStr As String

        While i <= arrCheck.Length - 1
            If arrCheck(i) = 0 Then
                ' Trim removes spaces only, and Replace then strips every tab, including inner
                ' ones. For example, "  Key" + tab + "= 5  " becomes "Key= 5".
                TempStr = Trim(arrLines(i))
                TempStr = Replace(TempStr, vbTab, "")
                ' Blank lines and the exact, case-sensitive marker "END OF DATA" are not
                ' collected.
                If Not (TempStr = "") And Not (TempStr = "END OF DATA") Then
                    ' Grows the result by one slot per collected line, keeping the lines in file
                    ' order.
                    Array.Resize(arrNotIncudedAdditionals, arrNotIncudedAdditionals.Length + 1)
                    arrNotIncudedAdditionals(arrNotIncudedAdditionals.Length - 1) = TempStr
                End If
            End If
            i += 1
        End While


    End Sub

End Class
