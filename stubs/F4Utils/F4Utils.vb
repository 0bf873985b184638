' PLACEHOLDER (to be replaced)

Namespace F4Utils
    Public Class CampLib
        Public Function FixName(ByVal s As String) As String   ' (consider Shared)
            If s Is Nothing Then Return ""
            Dim i As Integer = s.IndexOf(ChrW(0)) : If i >= 0 Then s = s.Substring(0, i)
            Return s.Trim()
        End Function
    End Class
    Namespace F4Structs
        Public Structure Falcon4EntityClassType
            Public vuClassData As VuEntityType : Public visType() As Short : Public vehicleDataIndex As Short
        End Structure
        Public Structure VuEntityType : Public classInfo_() As Byte : End Structure
        Public Structure SimACDefType
            Public combatClass, airframeIdx, signatureIdx As Integer
            Public sensorType(), sensorIdx() As Integer
        End Structure
        Public Structure WeaponListDataType : Public Name As String : End Structure
        Public Structure WeaponClassDataType : Public Name As String : End Structure
        Public Structure IRDataType
            Public NominalRange, FOVHalfAngle, GimbalLimitHalfAngle, GroundFactor, FlareChance As Single
        End Structure
        Public Structure HDR : Public Parents() As HdrParent : End Structure
        Public Structure HdrParent : Public Lods() As HdrLodRef : End Structure
        Public Structure HdrLodRef : Public Nr As Integer : End Structure
        Public Structure RadarDataType
            Public RWRsound, RWRsymbol, RDRDataInd As Integer : Public Lethality() As Single
            Public NominalRange, BeamHalfAngle, ScanHalfAngle, SweepRate As Single : Public CoastTime As UInteger
            Public LookDownPenalty, JammingPenalty, NotchPenalty, NotchSpeed, ChaffChance As Single : Public flag As Short
        End Structure
        Public Structure VehicleClassDataType
            Public Index As Short : Public Name As String : Public NCTR As String : Public RadarType As Byte
            Public VisibleFlags As UShort : Public MaxWt, EmptyWt, FuelWt As Integer
            Public FuelEcon, HitPoints, HighAlt, LowAlt, CruiseAlt, MaxSpeed As Short
            Public CallsignIndex, CallsignSlots, EngineSound, NumberOfPilots As Byte
            Public RCSfactor As Single : Public Flags As UInteger
            Public HitChance(), Strength(), Range(), Detection(), DamageMod() As Byte   ' 8,8,8,8,11
            Public Weapon() As Short : Public Weapons() As Byte                          ' 16,16
        End Structure
        Public Structure DirtyDataClassType : Public Dummy As Integer : End Structure
        Public Structure FeatureEntry : Public Dummy As Integer : End Structure
        Public Structure FeatureClassDataType : Public Dummy As Integer : End Structure
        Public Structure ObjClassDataType : Public Dummy As Integer : End Structure
        Public Structure PtHeaderDataType : Public Dummy As Integer : End Structure
        Public Structure RocketClassDataType : Public Dummy As Integer : End Structure
        Public Structure RwrDataType : Public Dummy As Integer : End Structure
        Public Structure SimWeaponDataType : Public Dummy As Integer : End Structure
        Public Structure SquadronStoresDataType : Public Dummy As Integer : End Structure
        Public Structure UnitClassDataType : Public Dummy As Integer : End Structure
        Public Structure VisualDataType : Public Dummy As Integer : End Structure
        ' plus empty: DirtyDataClassType FeatureEntry FeatureClassDataType ObjClassDataType PtHeaderDataType
        '             RocketClassDataType RwrDataType SimWeaponDataType SquadronStoresDataType
        '             UnitClassDataType VisualDataType
    End Namespace
End Namespace
