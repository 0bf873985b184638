' Stand-in for the F4Utils library (the simulator's object-database reader): the record structures
' with only the fields FlightModelManager reads, CampLib.FixName, and ObjectDatabase, which reads the
' tables from the stand-in installation's plain XML file (stubs/falcon/Data/TerrData/Objects/database.xml)
' instead of the simulator's own database files.
Imports System.Globalization
Imports System.Linq
Imports System.Reflection
Imports System.Xml.Linq

Namespace F4Utils
    Public Class CampLib
        ''' <summary>A database name as display text: cut at the first NUL, trimmed.</summary>
        Public Function FixName(ByVal s As String) As String
            If s Is Nothing Then Return ""
            Dim i As Integer = s.IndexOf(ChrW(0))
            If i >= 0 Then s = s.Substring(0, i)
            Return s.Trim()
        End Function
    End Class

    ''' <summary>
    ''' Reads the tables of an XML object database: each table element holds its records in index
    ''' order; an attribute or child element names a field of the record (arrays space-separated,
    ''' arrays of records as child elements). A missing file or table gives an empty table.
    ''' </summary>
    Public Class ObjectDatabase
        Private ReadOnly Root As XElement

        Public Sub New(ByVal fileName As String)
            Root = If(IO.File.Exists(fileName), XDocument.Load(fileName).Root, New XElement("database"))
        End Sub

        Public Function ReadTable(Of T)(ByVal table As String) As T()
            Dim el As XElement = Root.Element(table)
            If el Is Nothing Then Return New T() {}
            Return CType(ReadArray(GetType(T), el), T())
        End Function

        Public Function ReadRecord(Of T)(ByVal table As String) As T
            Return CType(ReadStruct(GetType(T), If(Root.Element(table), New XElement(table))), T)
        End Function

        Private Shared Function ReadArray(ByVal type As Type, ByVal el As XElement) As Array
            Dim items() As XElement = el.Elements().ToArray()
            Dim arr As Array = Array.CreateInstance(type, items.Length)
            For i As Integer = 0 To items.Length - 1
                arr.SetValue(ReadStruct(type, items(i)), i)
            Next
            Return arr
        End Function

        Private Shared Function ReadStruct(ByVal type As Type, ByVal el As XElement) As Object
            ' Typed ValueType, not Object: Visual Basic copies a boxed structure held in an Object
            ' variable on each use, which would lose the fields set below.
            Dim rec As ValueType = CType(Activator.CreateInstance(type), ValueType)
            For Each a As XAttribute In el.Attributes()
                Dim f As FieldInfo = type.GetField(a.Name.LocalName)
                If f.FieldType.IsArray Then
                    Dim parts() As String = a.Value.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim arr As Array = Array.CreateInstance(f.FieldType.GetElementType(), parts.Length)
                    For i As Integer = 0 To parts.Length - 1
                        arr.SetValue(Convert.ChangeType(parts(i), f.FieldType.GetElementType(), CultureInfo.InvariantCulture), i)
                    Next
                    f.SetValue(rec, arr)
                Else
                    f.SetValue(rec, Convert.ChangeType(a.Value, f.FieldType, CultureInfo.InvariantCulture))
                End If
            Next
            For Each c As XElement In el.Elements()
                Dim f As FieldInfo = type.GetField(c.Name.LocalName)
                If f.FieldType.IsArray Then
                    f.SetValue(rec, ReadArray(f.FieldType.GetElementType(), c))
                Else
                    f.SetValue(rec, ReadStruct(f.FieldType, c))
                End If
            Next
            Return rec
        End Function
    End Class

    Namespace F4Structs
        Public Structure Falcon4EntityClassType
            Public vuClassData As VuEntityType
            Public visType() As Short
            ''' <summary>Index of the aircraft's record in the ACD table (SimACDefType).</summary>
            Public vehicleDataIndex As Short
        End Structure

        Public Structure VuEntityType
            Public classInfo_() As Byte
        End Structure

        Public Structure SimACDefType
            Public combatClass, airframeIdx, signatureIdx As Integer
            Public sensorType(), sensorIdx() As Integer
        End Structure

        Public Structure WeaponListDataType
            Public Name As String
        End Structure

        Public Structure WeaponClassDataType
            Public Name As String
        End Structure

        Public Structure IRDataType
            Public NominalRange, FOVHalfAngle, GimbalLimitHalfAngle, GroundFactor, FlareChance As Single
        End Structure

        ''' <summary>3-D model header: Parents(visType).Lods(0).Nr is the model's LOD number.</summary>
        Public Structure HDR
            Public Parents() As HdrParent
        End Structure

        Public Structure HdrParent
            Public Lods() As HdrLodRef
        End Structure

        Public Structure HdrLodRef
            Public Nr As Integer
        End Structure

        Public Structure RadarDataType
            Public RWRsound, RWRsymbol, RDRDataInd As Integer
            Public Lethality() As Single
            Public NominalRange, BeamHalfAngle, ScanHalfAngle, SweepRate As Single
            Public CoastTime As UInteger
            Public LookDownPenalty, JammingPenalty, NotchPenalty, NotchSpeed, ChaffChance As Single
            Public flag As Short
        End Structure

        Public Structure VehicleClassDataType
            ''' <summary>Index of the vehicle's entry in the class table.</summary>
            Public Index As Short
            Public Name As String
            Public NCTR As Short
            Public RadarType As Byte
            Public VisibleFlags As UShort
            Public MaxWt, EmptyWt, FuelWt As Integer
            Public FuelEcon, HitPoints, HighAlt, LowAlt, CruiseAlt, MaxSpeed As Short
            Public CallsignIndex, CallsignSlots, EngineSound, NumberOfPilots As Byte
            Public RCSfactor As Single
            Public Flags As UInteger
            Public HitChance(), Strength(), Range(), Detection(), DamageMod() As Byte
            ''' <summary>Per slot: weapon or rack index (0 = empty); Weapons holds the ammunition, 255 for a hardpoint.</summary>
            Public Weapon() As Short
            Public Weapons() As Byte
        End Structure

        ' Tables the program declares but never reads.
        Public Class DirtyDataClassType : End Class
        Public Class FeatureEntry : End Class
        Public Class FeatureClassDataType : End Class
        Public Class ObjClassDataType : End Class
        Public Class PtHeaderDataType : End Class
        Public Class RocketClassDataType : End Class
        Public Class RwrDataType : End Class
        Public Class SimWeaponDataType : End Class
        Public Class SquadronStoresDataType : End Class
        Public Class UnitClassDataType : End Class
        Public Class VisualDataType : End Class
    End Namespace
End Namespace
