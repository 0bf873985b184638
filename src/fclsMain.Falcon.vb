Imports System.IO
Imports Microsoft.Win32
Imports F4Utils.F4Structs

Partial Public Class fclsMain

    ''' <summary>
    ''' Finds the simulator installation of BmsVersion (433, then 432, while it is 0) by the baseDir
    ''' the simulator records under HKLM\SOFTWARE\Benchmark Sims\Falcon BMS 4.3x, sets the folders of
    ''' its Data folder and ticks the version's box. Every table and list is emptied first, so without
    ''' an installation they all stay empty arrays.
    ''' </summary>
    Private Sub FalconLoc()
        blnFalconFound = False
        strFalconDir = Nothing
        classTableEntries = New Falcon4EntityClassType() {}
        SimACDefEntries = New SimACDefType() {}
        VehicleDataEntries = New VehicleClassDataType() {}
        WeaponDataEntries = New WeaponClassDataType() {}
        WeaponListDataTable = New WeaponListDataType() {}
        RadarDataTable = New RadarDataType() {}
        IRSTDataTable = New IRDataType() {}
        HDRTable.Parents = New HdrParent() {}
        arrHpGroups = New String() {}
        arrAcList = New String() {}
        arrF4sndtbl = New String() {}

        For Each ver As Integer In If(BmsVersion = 0, New Integer() {433, 432}, New Integer() {BmsVersion})
            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Benchmark Sims\Falcon BMS " & ver.ToString().Insert(1, "."))
            If key IsNot Nothing AndAlso Directory.Exists(CStr(key.GetValue("baseDir"))) Then
                strFalconDir = CStr(key.GetValue("baseDir"))
                BmsVersion = ver
                blnFalconFound = True
                Exit For
            End If
        Next
        If Not blnFalconFound Then Exit Sub

        Dim dataDir As String = Path.Combine(strFalconDir, "Data")
        campaigndir = Path.Combine(dataDir, "Campaign")
        terraindir = Path.Combine(dataDir, "TerrData")
        objectdir = Path.Combine(terraindir, "Objects")
        artdir = Path.Combine(dataDir, "Art")
        moviedir = Path.Combine(dataDir, "Movies")
        ' Callers append file names directly, so the sound folder ends with a separator.
        sounddir = Path.Combine(dataDir, "Sounds") & Path.DirectorySeparatorChar
        acdatadir = Path.Combine(dataDir, "Sim", "ACDATA")

        ' Startup runs this with Loading True, so ticking the box does not restart it.
        If BmsVersion = 432 Then chbBMS432.Checked = True Else chbBMS433.Checked = True
    End Sub

    ''' <summary>
    ''' Reads the installation's object database (objectdir\database.xml) into the tables.
    ''' </summary>
    Private Sub LoadFalconDatabase()
        L = New F4Utils.CampLib
        Dim db As New F4Utils.ObjectDatabase(Path.Combine(objectdir, "database.xml"))
        classTableEntries = db.ReadTable(Of Falcon4EntityClassType)("classTable")
        SimACDefEntries = db.ReadTable(Of SimACDefType)("acDefTable")
        VehicleDataEntries = db.ReadTable(Of VehicleClassDataType)("vehicleTable")
        WeaponDataEntries = db.ReadTable(Of WeaponClassDataType)("weaponTable")
        WeaponListDataTable = db.ReadTable(Of WeaponListDataType)("weaponListTable")
        RadarDataTable = db.ReadTable(Of RadarDataType)("radarTable")
        IRSTDataTable = db.ReadTable(Of IRDataType)("irstTable")
        HDRTable = db.ReadRecord(Of HDR)("hdr")
    End Sub

    ''' <summary>
    ''' Hardpoint group names, one a line, from objectdir\bmsrack.txt.
    ''' </summary>
    Private Sub ReadBmsRack()
        Dim fileName As String = Path.Combine(objectdir, "bmsrack.txt")
        If File.Exists(fileName) Then arrHpGroups = File.ReadAllLines(fileName)
    End Sub

    ''' <summary>
    ''' Line n of acdatadir\aclist.txt is the .dat base name of airframe n.
    ''' </summary>
    Private Function ReadAcList() As Boolean
        Dim fileName As String = Path.Combine(acdatadir, "aclist.txt")
        If Not File.Exists(fileName) Then Return False
        arrAcList = File.ReadAllLines(fileName)
        Return True
    End Function

    ''' <summary>
    ''' Line n of sounddir\f4sndtbl.txt is sound id n; its first word is the file name under sounddir.
    ''' </summary>
    Private Function Readf4sndtbl() As Boolean
        Dim fileName As String = sounddir & "f4sndtbl.txt"
        If Not File.Exists(fileName) Then Return False
        arrF4sndtbl = File.ReadAllLines(fileName)
        Return True
    End Function

    ''' <summary>
    ''' The airframe index of a .dat base name (any case), or -1.
    ''' </summary>
    Private Function GetAirframeIdx(ByVal name As String) As Integer
        If arrAcList Is Nothing Then Return -1
        Return Array.FindIndex(arrAcList, Function(s) String.Equals(s, name, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' The ACD record of a class-table entry: its vehicleDataIndex, the record the ACD button opens.
    ''' </summary>
    Public Function GetAltnOffset(ByVal index As Integer) As Integer
        Return classTableEntries(index).vehicleDataIndex
    End Function

    ''' <summary>
    ''' Starts the 3-D model viewer ProgramPath\oglLod.exe with the given arguments, or tells the user
    ''' it is missing.
    ''' </summary>
    Public Sub ViewModel(ByVal args As String)
        Dim progPath As String = Path.Combine(ProgramPath, "oglLod.exe")
        If Not File.Exists(progPath) Then
            MessageBox.Show("Can't find oglLod.exe" & vbCrLf & _
                            "Make sure it is located in the same directory as this tool.", _
                            "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Process.Start(New ProcessStartInfo(progPath, args) With {.UseShellExecute = True})
    End Sub

End Class
