' Reads and interprets lines of the aircraft data text held in arrLines and arrAFMLines,
' converting between file values and the labels shown on the form. NextAfmLine and NextLine skip
' blank and '#' lines. GetValueFromAfmLine and GetValueFromLine pull the number from a line and
' drop any trailing '#' comment. ReadAdvClCd chains these calls to fill the shared breakpoint
' arrays and the Cl and Cd tables in a fixed order: Mach, alpha, beta, Cl, then Cd. The light and
' sound helpers translate stored codes into display text and back, and IsRealComment tells section
' banners apart from user comments.
Imports System.Math
Imports F4Utils.SimMath
Imports System.Windows.Forms

Partial Public Class fclsMain

    Inherits System.Windows.Forms.Form
#Region "Functions for advanced aerodynamic parsing"

    ''' <summary>
    ''' Reads an advanced lift/drag block whose header line is at Current. Current is passed ByVal,
    ''' so the position it reaches stays local and the caller only gets True. Each section must
    ''' follow the previous one, because every read starts from the line after the last one used.
    ''' </summary>
    Private Function ReadAdvClCd(ByVal Current As Integer) As Boolean
        Dim a As Integer
        Dim line As String

        Dim MachCount As Integer
        Dim AlphaCount As Integer
        Dim BetaCount As Integer

        ' The first significant line after the header holds the Mach breakpoint count. ReDim
        ' Preserve to count-1 gives exactly count entries and keeps any earlier values.
        Current = NextAfmLine(Current + 1)
        AdvWingNrMach = GetValueFromAfmLine(Current)
        ReDim Preserve AdvWingMach(AdvWingNrMach - 1)
        Current = NextAfmLine(Current + 1)
        line = arrAFMLines(Current)
        line = Replace(line, vbTab, " ")
        line = Trim(line)

        ' Values may wrap over several lines: the For fills from MachCount until the line runs out
        ' of words, then the Do fetches the next significant line and resumes. Example: count 3
        ' with lines "0.2 0.6" and "0.9": the first pass fills indices 0 and 1 and leaves
        ' MachCount at 2, then the next line fills index 2 and MachCount 3 ends the loop. Words
        ' past the count on a line are ignored.
        MachCount = 0
        Do
            For a = MachCount To AdvWingMach.Length - 1
                MachCount += 1
                AdvWingMach(a) = FirstWord(line)
                line = CutFirstWord(line)
                ' Leaving after the last word is stored lets the next line's words continue at the
                ' following index instead of reading an empty string.
                If line.Length < 1 Then Exit For
            Next
            If MachCount >= AdvWingMach.Length Then Exit Do
            Current = NextAfmLine(Current + 1)
            line = arrAFMLines(Current)
            line = Replace(line, vbTab, " ")
            line = Trim(line)
        Loop

        ' Alpha breakpoints use the same count-then-values pattern; their count also sets how many
        ' values each Cl and Cd row holds.
        Current = NextAfmLine(Current + 1)
        AdvWingNrAlpha = GetValueFromAfmLine(Current)
        ReDim Preserve AdvWingAlpha(AdvWingNrAlpha - 1)
        Current = NextAfmLine(Current + 1)
        line = arrAFMLines(Current)
        line = Replace(line, vbTab, " ")
        line = Trim(line)

        AlphaCount = 0
        Do
            For a = AlphaCount To AdvWingAlpha.Length - 1
                AlphaCount += 1
                AdvWingAlpha(a) = FirstWord(line)
                line = CutFirstWord(line)
                If line.Length < 1 Then Exit For
            Next

            If AlphaCount >= AdvWingAlpha.Length Then Exit Do
            Current = NextAfmLine(Current + 1)
            line = arrAFMLines(Current)
            line = Replace(line, vbTab, " ")
            line = Trim(line)
        Loop

        ' Beta breakpoints are read in the same way but do not size either table below.
        Current = NextAfmLine(Current + 1)
        AdvWingNrBeta = GetValueFromAfmLine(Current)
        ReDim Preserve AdvWingBeta(AdvWingNrBeta - 1)
        Current = NextAfmLine(Current + 1)
        line = arrAFMLines(Current)
        line = Replace(line, vbTab, " ")
        line = Trim(line)

        BetaCount = 0
        Do
            For a = BetaCount To AdvWingBeta.Length - 1
                BetaCount += 1
                AdvWingBeta(a) = FirstWord(line)
                line = CutFirstWord(line)
                If line.Length < 1 Then Exit For
            Next

            If BetaCount >= AdvWingBeta.Length Then Exit Do

            Current = NextAfmLine(Current + 1)
            line = arrAFMLines(Current)
            line = Replace(line, vbTab, " ")
            line = Trim(line)
        Loop

        ' The Cl multiplier line comes before the table; it is stored as read and not applied to
        ' the values here.
        Current = NextAfmLine(Current + 1)
        AdvWingClMultiplier = (GetValueFromAfmLine(Current))
        ' ReDim without Preserve clears any earlier table. The bounds are the counts themselves,
        ' and the loops fill rows 0 to NrMach-1 and columns 0 to NrAlpha-1.
        ReDim AdvWingCl(AdvWingNrMach, AdvWingNrAlpha)

        Dim ClCounter As Integer
        Dim MachCl As Integer
        Dim AlphaCl As Integer

        ClCounter = 0

        ' Each Mach row begins on a fresh significant line and holds NrAlpha values, which may
        ' wrap onto further lines. ClCounter is reset per row so that wrapping resumes at the
        ' right column.
        For MachCl = 0 To AdvWingMach.Length - 1
            Current = NextAfmLine(Current + 1)
            line = arrAFMLines(Current)
            line = Replace(line, vbTab, " ")
            line = Trim(line)
            ClCounter = 0

            Do
                For AlphaCl = ClCounter To AdvWingAlpha.Length - 1
                    ClCounter += 1
                    AdvWingCl(MachCl, AlphaCl) = FirstWord(line)
                    line = CutFirstWord(line)
                    If line.Length < 1 Then Exit For
                Next
                If ClCounter >= AdvWingNrAlpha Then Exit Do
                Current = NextAfmLine(Current + 1)
                line = arrAFMLines(Current)
                line = Replace(line, vbTab, " ")
                line = Trim(line)
            Loop
        Next
        ' The Cd block follows the Cl rows directly and is read with the same row-per-Mach layout.
        Current = NextAfmLine(Current + 1)
        AdvWingCdMultiplier = (GetValueFromAfmLine(Current))
        ReDim AdvWingCd(AdvWingNrMach, AdvWingNrAlpha)

        Dim CdCounter As Integer
        Dim MachCd As Integer
        Dim AlphaCd As Integer

        CdCounter = 0

        For MachCd = 0 To AdvWingMach.Length - 1
            Current = NextAfmLine(Current + 1)
            line = arrAFMLines(Current)
            line = Replace(line, vbTab, " ")
            line = Trim(line)
            CdCounter = 0

            Do
                For AlphaCd = CdCounter To AdvWingAlpha.Length - 1
                    CdCounter += 1
                    AdvWingCd(MachCd, AlphaCd) = FirstWord(line)
                    line = CutFirstWord(line)
                    If line.Length < 1 Then Exit For
                Next
                If CdCounter >= AdvWingNrAlpha Then Exit Do
                Current = NextAfmLine(Current + 1)
                line = arrAFMLines(Current)
                line = Replace(line, vbTab, " ")
                line = Trim(line)
            Loop
        Next
        ' Reaching here means every count was satisfied; no path in this function returns False.
        Return True
    End Function
#End Region
#Region "Lights Functions"
    ''' <summary>
    ''' Returns False for lines that are section banners or dividers of the file layout rather than
    ''' user comments. Only leading and trailing spaces are trimmed before the exact comparison, so
    ''' a banner with different inner spacing or an extra character counts as a real comment.
    ''' </summary>
    Private Function IsRealComment(ByVal Line As String) As Boolean
        Dim RealComment As Boolean = True
        Line = Trim(Line)
        Select Case Line
            Case "#"
                RealComment = False
            Case "#----------------------------------------"
                RealComment = False
            Case "#-----------------------------------------------------"
                RealComment = False
            Case "#------------------------------------------------------"
                RealComment = False
            Case "SIMULATION INPUT PANEL"
                RealComment = False
            Case "INPUT MASS AND GEOMETRIC PROPERTIES"
                RealComment = False
            Case "# ANGLE OF ATTACK AND SIDESLIP LIMITS"
                RealComment = False
            Case "# Physical data"
                RealComment = False
            Case "# End of Airframe data"
                RealComment = False
            Case "#     BASIC AERODYNAMIC COEFFICIENTS"
                RealComment = False
            Case "#     MACH BREAKPOINTS"
                RealComment = False
            Case "#     ALPHA BREAKPOINTS"
                RealComment = False
            Case "#     LIFT COEFFICIENT  CL"
                RealComment = False
            Case "#     DRAG COEFFICIENT  CD"
                RealComment = False
            Case "# LIMITERS"
                RealComment = False
            Case "# Type Key Values"
                RealComment = False
            Case "#End Of Limiters"
                RealComment = False
            Case "# Vapor data"
                RealComment = False
            ' These two banners are matched with their tab characters in place, since Trim removes
            ' only spaces.
            Case "#" & vbTab & vbTab & "              POSITION" & vbTab & vbTab & vbTab & vbTab & "  SIZE" & vbTab & vbTab & vbTab & vbTab & vbTab & "   TIME/ALPHA" & vbTab & vbTab & vbTab & vbTab & "   OTHER" & vbTab
                RealComment = False
            Case "#" & vbTab & "startX  startY  startZ  endX" & vbTab & "endY" & vbTab & "endZ" & vbTab & "Init" & vbTab & "Growth" & vbTab & "RandPos t1" & vbTab & "a1" & vbTab & "t2" & vbTab & "a2" & vbTab & "t3" & vbTab & "a3" & vbTab & "t4" & vbTab & "a4" & vbTab & "LEVEL" & vbTab & "PSID"
                RealComment = False
            Case "# ADDITIONAL DATA"
                RealComment = False
            Case "#ADDITIONAL DATA"
                RealComment = False
            Case "# Aircraft"
                RealComment = False
            Case "# Swing Wing"
                RealComment = False
            Case "# Engine"
                RealComment = False
            Case "# JetBlast data"
                RealComment = False
            Case "# VTOL"
                RealComment = False
            Case "# IntakeRamp"
                RealComment = False
            Case "# Flight Dynamics"
                RealComment = False
            Case "# Flaps"
                RealComment = False
            Case "# Lef (Slats)"
                RealComment = False
            Case "# Tef (Flaps)"
                RealComment = False
            Case "# Air-Brakes"
                RealComment = False
            Case "# Drag Chute"
                RealComment = False
            Case "# Wing fold"
                RealComment = False
            Case "# Gear and NWS"
                RealComment = False
            Case "# Catapult"
                RealComment = False
            Case "# Hook"
                RealComment = False
            Case "# Controls"
                RealComment = False
            Case "# Trim"
                RealComment = False
            Case "# Canopy"
                RealComment = False
            Case "# Fuel"
                RealComment = False
            Case "# Air-Air Refuel"
                RealComment = False
            Case "# Counter measure"
                RealComment = False
            Case "# Avionics"
                RealComment = False
            Case "# Locations"
                RealComment = False
            Case "# Hardpoint data"
                RealComment = False
            Case "# Sounds"
                RealComment = False
            Case "# Sounds Aero"
                RealComment = False
            Case "# Sounds Engine"
                RealComment = False
            Case "# Sounds Engine Int"
                RealComment = False
            Case "# Sounds Engine Ext"
                RealComment = False
            Case "# AI behaviour"
                RealComment = False
            Case "# TFR"
                RealComment = False
            Case "# TGP"
                RealComment = False
            Case "# HTS"
                RealComment = False
            Case "#Switch: 0 - none, 1 - left, 2 - right"
                RealComment = False
            Case "# Lantirn"
                RealComment = False
            Case "# Gun"
                RealComment = False
            Case "# Weapons"
                RealComment = False
            Case "# Rockets"
                RealComment = False
            Case "# Camera View TopGun"
                RealComment = False
            Case "# Lights"
                RealComment = False
            Case "# Spot Lights"
                RealComment = False
            Case "#Animation"
                RealComment = False
            Case "# End of Additional"
                RealComment = False
            Case "# Additionals that are not included in FMM."
                RealComment = False
        End Select
        Return RealComment
    End Function
    ''' <summary>
    ''' Maps an RGB triple to a colour name by exact Single comparison. Only these five preset
    ''' triples are named; any other triple, even a close one, gives "Other".
    ''' </summary>
    Public Function LightColorString(ByVal L1 As Single, ByVal L2 As Single, ByVal L3 As Single) As String
        If L1 = 0.5F And L2 = 0.5F And L3 = 0.5F Then Return "White"
        If L1 = 0.0F And L2 = 0.4F And L3 = 0.0F Then Return "Green"
        If L1 = 0.4F And L2 = 0.0F And L3 = 0.0F Then Return "Red"
        If L1 = 0.8F And L2 = 0.6F And L3 = 0.3F Then Return "Burner F18"
        If L1 = 0.8F And L2 = 0.65F And L3 = 0.4F Then Return "Burner Mig23"
        Return "Other"
    End Function
    ''' <summary>
    ''' Does the reverse of LightColorString by returning the RGB text for a preset name. An unknown
    ''' name, including "Other", falls through the Select and returns the black default assigned to
    ''' the function name.
    ''' </summary>
    Private Function LightColorRGB(ByVal Color As String) As String
        LightColorRGB = "0.0 0.0 0.0" 'black
        Select Case Color
            Case "Red"
                Return "0.4 0.0 0.0"
            Case "Green"
                Return "0.0 0.4 0.0"
            Case "White"
                Return "0.5 0.5 0.5"
            Case "Burner F18"
                Return "0.8 0.6 0.3"
            Case "Burner Mig23"
                ' This preset is written with two decimals, unlike the others.
                Return "0.80 0.65 0.40"
        End Select
    End Function
    ''' <summary>
    ''' Turns either a list index or a display label into a light type code. Indices 0 to 6 map in
    ''' order to the codes 1, 2, 3, 4, 10, 11 and 20, the same codes shown in each label's
    ''' parentheses. Anything unmatched gives 0.
    ''' </summary>
    Private Function LightTypeInteger(ByVal Light As String) As Object
        Select Case Light
            Case 0
                Return 1
            Case 1
                Return 2
            Case 2
                Return 3
            Case 3
                Return 4
            Case 4
                Return 10
            Case 5
                Return 11
            Case 6
                Return 20

            Case "Tail Strobe(1)"
                Return 1
            Case "NAV Steady(2)"
                Return 2
            Case "NAV Flash(3)"
                Return 3
            Case "Landing Light(4)"
                Return 4
            Case "Afterburner(10)"
                Return 10
            Case "Afterburner(11)"
                Return 11
            Case "Gun(20)"
                Return 20
        End Select
        Return 0
    End Function

#End Region

    ''' <summary>
    ''' Starting at Nr, returns the index of the first line in arrLines that is neither blank nor
    ''' begins with '#'. Tabs become spaces and the line is trimmed before its first character is
    ''' tested, so indented comments are also skipped. A significant line must exist at or after Nr.
    ''' </summary>
    Private Function NextLine(ByVal Nr As Integer)
        Dim Line As String
        Dim LeftChar As String
        Do
            Line = Trim(arrLines(Nr))
            Line = Replace(Line, vbTab, " ")
            Line = Trim(Line)
            LeftChar = Mid(Line, 1, 1)
            If LeftChar = "#" Or LeftChar = "" Then
                Nr = Nr + 1
            Else : Exit Do
            End If
        Loop
        Return Nr
    End Function
    ''' <summary>
    ''' Applies the same skip rule as NextLine to arrAFMLines; every read in ReadAdvClCd passes
    ''' through it.
    ''' </summary>
    Private Function NextAfmLine(ByVal Nr As Integer)
        Dim Line As String
        Dim LeftChar As String
        Do
            Line = Trim(arrAFMLines(Nr))
            Line = Replace(Line, vbTab, " ")
            Line = Trim(Line)
            LeftChar = Mid(Line, 1, 1)
            If LeftChar = "#" Or LeftChar = "" Then
                Nr = Nr + 1
            Else : Exit Do
            End If
        Loop
        Return Nr
    End Function
    ''' <summary>
    ''' Returns the numeric part of a value line as text, or "0" if there is none. A line that is a
    ''' bare number returns at once; otherwise the text before the position FirstSharp returns is
    ''' trimmed and tested. Example: if FirstSharp gives 7 for "12.5  # area", Mid keeps characters
    ''' 1 to 6 and the result is "12.5".
    ''' </summary>
    Private Function GetValueFromLine(ByVal Line As String)
        Dim SharpPos As Integer
        Line = Trim(Line)
        If IsNumeric(Line) Then Return Line
        SharpPos = FirstSharp(Line)
        Line = Mid(Line, 1, SharpPos - 1)
        Line = Trim(Line)
        If IsNumeric(Line) Then
            Return Line
        Else
            Return CStr(0)
        End If
    End Function
    ''' <summary>
    ''' Returns the text after the position FirstSharp returns, with tabs turned to spaces and
    ''' trimmed. A bare numeric line has no comment and gives "". The length l is the full line
    ''' length, so Mid always reaches the end of the line.
    ''' </summary>
    Private Function GetCommentFromLine(ByVal Line As String) As String
        Dim SharpPos As Integer
        Line = Trim(Line)
        Dim l As Integer = Line.Length
        If IsNumeric(Line) Then Return ""
        SharpPos = FirstSharp(Line)
        Line = Mid(Line, SharpPos + 1, l)
        Line = Line.Replace(Chr(9), " "c)
        Line = Trim(Line)
        Return Line
    End Function
    ''' <summary>
    ''' Works like GetValueFromLine but reads line Nr of arrAFMLines itself, and turns tabs into
    ''' spaces after trimming. ReadAdvClCd always passes an index obtained from NextAfmLine.
    ''' </summary>
    Private Function GetValueFromAfmLine(ByVal Nr As Integer)
        Dim SharpPos As Integer
        Dim Line As String
        Line = Trim(arrAFMLines(Nr))
        Line = Replace(Line, vbTab, " ")
        If IsNumeric(Line) Then Return Line
        SharpPos = FirstSharp(Line)
        Line = Mid(Line, 1, SharpPos - 1)
        Line = Trim(Line)
        If IsNumeric(Line) Then
            Return Line
        Else
            Return CStr(0)
        End If
    End Function
    ''' <summary>
    ''' Comment counterpart of GetValueFromAfmLine, following the rules of GetCommentFromLine for
    ''' line Nr of arrAFMLines.
    ''' </summary>
    Private Function GetCommentFromAfmLine(ByVal Nr As Integer) As String
        Dim SharpPos As Integer
        Dim Line As String
        Line = Trim(arrAFMLines(Nr))
        Dim l As Integer = Line.Length
        If IsNumeric(Line) Then Return ""
        SharpPos = FirstSharp(Line)
        Line = Mid(Line, SharpPos + 1, l)
        Line = Line.Replace(Chr(9), " "c)
        Line = Trim(Line)
        Return Line
    End Function
    ''' <summary>
    ''' Returns the display name for a sound number, and -1 passes through as "-1". With the sound
    ''' table loaded, it gives the first word of entry Nr, and a number at or past the table's end
    ''' gives "". Without the table, the number itself comes back as text.
    ''' </summary>
    Public Function GetSoundName(ByVal Nr As Integer) As String
        Dim Result As String = ""
        If Nr = -1 Then Return CStr(-1)
        If blnSoundTable Then
            If Nr < arrF4sndtbl.Length Then
                Result = FirstWord(arrF4sndtbl(Nr))
            End If
        Else
            Result = CStr(Nr)
        End If
        Return Result
    End Function
End Class
