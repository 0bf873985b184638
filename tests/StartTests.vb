Imports System.Drawing

''' <summary>
''' Start of the program (Load runs Setup and Startup) and its settings INI (written on closing,
''' read by Setup at the next start).
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Reads a private instance field of the main form by reflection; call it only inside
    ''' TestApp.Run, because Main is the UI thread's default form instance.
    ''' </summary>
    Private Shared Function GetField(name As String) As Object
        Return GetType(fclsMain).GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(TestApp.Main)
    End Function

    <Fact>
    Public Sub MainFormStartsUp()
        ' Run shows the main form first if it is hidden, so its Load (Setup and Startup) has
        ' already finished when this lambda starts.
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Assert.True(f.Visible)
                        Assert.StartsWith("Flight Model Manager", f.Text)
                        Assert.False(f.Loading)
                        ' The settings INI sits beside the executable in Application.StartupPath.
                        Assert.Equal(Path.Combine(Application.StartupPath, "FlightModelManager.ini"), f.SetupFileName)
                        Assert.Same(f.tabModelType, f.tabOldFm.Parent)
                        Assert.Same(f.tabModelType, f.tabAdvFm.Parent)
                        Assert.True(f.tabMain.TabCount > 0)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWritesIniAndNextStartReadsIt()
        ' The real INI's contents are kept here and restored in Finally; if no INI existed before,
        ' the file is deleted again.
        Dim ini = TestApp.Run(Function() TestApp.Main.SetupFileName)
        Dim saved = If(File.Exists(ini), File.ReadAllText(ini), Nothing)
        Try
            TestApp.Run(Sub()
                            TestApp.Main.Location = New Point(123, 77)
                            ' BmsVersion is private, so it is set by reflection; closing must then
                            ' write it as BMS=433.
                            GetType(fclsMain).GetField("BmsVersion", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(TestApp.Main, 433)
                            ' Closing the main form writes the INI, and the next use of Main
                            ' yields a new form instance.
                            TestApp.Main.Close()
                        End Sub)
            Dim lines = File.ReadAllLines(ini)
            Assert.Contains("BMS=433", lines)
            Assert.Contains("LocX=123", lines)
            Assert.Contains("LocY=77", lines)
            Assert.Contains(lines, Function(l) l.StartsWith("LastFile="))

            ' The next Run shows a new main form, whose Load runs Setup and Startup again.
            TestApp.Run(Sub()
                            Assert.Equal(New Point(123, 77), TestApp.Main.Location)
                            Assert.Equal(433, GetField("BmsVersion"))
                            ' A stored BMS of 433 must tick chbBMS433 and leave chbBMS432
                            ' unticked.
                            Assert.True(TestApp.Main.chbBMS433.Checked)
                            Assert.False(TestApp.Main.chbBMS432.Checked)
                        End Sub)
        Finally
            If saved Is Nothing Then File.Delete(ini) Else File.WriteAllText(ini, saved)
        End Try
    End Sub

    <Fact>
    Public Sub SetupFallsBackWhenKeysAreMissingOrOff()
        TestApp.Run(Sub()
                        Dim ini = TestApp.Main.SetupFileName
                        Dim saved = If(File.Exists(ini), File.ReadAllText(ini), Nothing)
                        Dim bms = GetField("BmsVersion")
                        Try
                            ' LocX is negative, LocY is missing and BMS is empty; Setup must turn
                            ' these into location (0,0) and BmsVersion 433.
                            File.WriteAllText(ini, "[Main]" & vbCrLf & "LocX=-700" & vbCrLf & "BMS=" & vbCrLf)
                            TestApp.CallPrivate(TestApp.Main, "Setup")
                            Assert.Equal(433, GetField("BmsVersion"))
                            Assert.Equal(New Point(0, 0), TestApp.Main.Location)
                        Finally
                            If saved Is Nothing Then File.Delete(ini) Else File.WriteAllText(ini, saved)
                            ' Puts BmsVersion back so later tests see the value Setup read at
                            ' start.
                            GetType(fclsMain).GetField("BmsVersion", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(TestApp.Main, bms)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub IniWriteKeepsOtherLines()
        Dim ini = Path.Combine(TestApp.TempDir(), "t.ini")
        ' The "[main]" header and the "bms" key are lower case, while INIWrite is given "Main" and
        ' "BMS".
        File.WriteAllLines(ini, {"; note", "[Other]", "BMS=1", "[main]", "bms=432", "LocX=5"})
        TestApp.Run(Sub()
                        Dim objIni As New clsIni
                        ' The case-insensitive match replaces "bms=432" in place with "BMS=433"
                        ' and leaves BMS=1 under [Other] alone.
                        objIni.INIWrite(ini, "Main", "BMS", 433)
                        ' A Nothing value is written as an empty "LastFile=" line, appended at the
                        ' end of the section.
                        objIni.INIWrite(ini, "Main", "LastFile", Nothing)
                        Assert.Equal("1", objIni.INIRead(ini, "Other", "BMS"))
                        ' A key that is missing reads back as "".
                        Assert.Equal("", objIni.INIRead(ini, "Main", "LocY"))
                    End Sub)
        ' The comment line, the other section and the line order all stay as they were.
        Assert.Equal({"; note", "[Other]", "BMS=1", "[main]", "BMS=433", "LocX=5", "LastFile="}, File.ReadAllLines(ini))
    End Sub

End Class
