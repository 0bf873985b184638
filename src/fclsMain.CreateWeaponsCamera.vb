' Turns the current text of form controls into blocks of "key value" text lines, one line per
' setting. CreateWeapons reads the cntWeapons container and CreateCamera reads cntView. Each
' method fills a local 101-slot array in order, using a running index, and trims the array to the
' number of lines it filled. It then joins the lines with CRLF. For most keys the value comes from
' a label and an optional note from a matching textbox, appended after " #". The two methods share
' no state, only read the controls, and can be called in any order.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds three sections (gun, weapons, rockets), each headed by three '#' lines. That gives 9
    ''' + 12 + 11 = 32 lines, so the returned string always holds exactly 32 CRLF-terminated lines.
    ''' </summary>
    Private Function CreateWeapons() As String
        Dim strResult As String = ""

        ' An upper bound of 100 gives 101 slots (indexes 0 to 100). The 32 lines written here fit
        ' easily, but writing past slot 100 would throw an IndexOutOfRangeException.
        Dim sa(100) As String
        Dim i As Integer
        ''---------------------------------------------------------------------------------------------
        '' Gun
        ''---------------------------------------------------------------------------------------------
        i = 0
        ' The index starts at 0, and every write to sa(i) is followed by i = i + 1. So after each
        ' step, i equals the number of filled slots, and later steps rely on that.
        sa(i) = "#-----------------------------------------------------"
        i = i + 1
        sa(i) = "# Gun"
        i = i + 1
        sa(i) = "#-----------------------------------------------------"
        i = i + 1

        ' The three coordinate labels are joined with single spaces exactly as displayed, with no
        ' numeric check. An empty label leaves two adjacent spaces in the line.
        sa(i) = "gunLocation " & Me.cntWeapons.lblGunLocationXVal.Text & " " & Me.cntWeapons.lblGunLocationYVal.Text & " " & Me.cntWeapons.lblGunLocationZVal.Text

        ' A note is appended only when its textbox is non-empty. For example, location labels 1,
        ' 2, 3 and note "front" give "gunLocation 1 2 3 #front"; with an empty note the line ends
        ' at "3".
        If Me.cntWeapons.txtGunLocation.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtGunLocation.Text
        End If
        ' The index advances only after the optional note, so the note stays on the same line as
        ' its key.
        i = i + 1

        sa(i) = "gunTrailID " & Me.cntWeapons.lblGunTrailIDVal.Text
        If Me.cntWeapons.txtGunTrailID.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtGunTrailID.Text
        End If
        i = i + 1

        sa(i) = "GunEffect " & Me.cntWeapons.lblGunEffectVal.Text
        If Me.cntWeapons.txtGunEffect.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtGunEffect.Text
        End If
        i = i + 1

        sa(i) = "gunPitch " & Me.cntWeapons.lblGunPitchVal.Text
        If Me.cntWeapons.txtGunPitch.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtGunPitch.Text
        End If
        i = i + 1

        sa(i) = "gunYaw " & Me.cntWeapons.lblGunYawVal.Text
        If Me.cntWeapons.txtGunYaw.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtGunYaw.Text
        End If
        i = i + 1

        ' This value comes from a checkbox rather than a label and is written as 1 when checked
        ' and 0 otherwise. The note rule still applies afterwards.
        If Me.cntWeapons.chbCanDoGunStrafe.Checked = True Then
            sa(i) = "canDoGunStrafe 1"
        Else
            sa(i) = "canDoGunStrafe 0"
        End If
        If Me.cntWeapons.txtCanDoGunStrafe.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtCanDoGunStrafe.Text
        End If
        i = i + 1

        ''---------------------------------------------------------------------------------------------
        '' Weapons
        ''---------------------------------------------------------------------------------------------
        sa(i) = "#-----------------------------------------------------"
        i = i + 1
        sa(i) = "# Weapons"
        i = i + 1
        sa(i) = "#-----------------------------------------------------"
        i = i + 1

        ' Every weapons entry repeats the label-value-plus-optional-note pattern. The key text is
        ' hard-coded, so the key's spelling and case in the output are exactly as written here.
        sa(i) = "A2GHarmAlt " & Me.cntWeapons.lblA2GHarmAltVal.Text
        If Me.cntWeapons.txtA2GHarmAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GHarmAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GAGMAlt " & Me.cntWeapons.lblA2GAGMAltVal.Text
        If Me.cntWeapons.txtA2GAGMAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GAGMAlt.Text
        End If
        i = i + 1


        sa(i) = "A2GGBUAlt " & Me.cntWeapons.lblA2GGBUAltVal.Text
        If Me.cntWeapons.txtA2GGBUAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GGBUAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GDumbHDAlt " & Me.cntWeapons.lblA2GDumbHDAltVal.Text
        If Me.cntWeapons.txtA2GDumbHDAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GDumbHDAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GClusterAlt " & Me.cntWeapons.lblA2GClusterAltVal.Text
        If Me.cntWeapons.txtA2GClusterAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GClusterAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GDumbLDAlt " & Me.cntWeapons.lblA2GDumbLDAltVal.Text
        If Me.cntWeapons.txtA2GDumbLDAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GDumbLDAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GGunRocketAlt " & Me.cntWeapons.lblA2GGunRocketAltVal.Text
        If Me.cntWeapons.txtA2GGunRocketAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GGunRocketAlt.Text
        End If
        i = i + 1

        sa(i) = "A2GCameraAlt " & Me.cntWeapons.lblA2GCameraAltVal.Text
        If Me.cntWeapons.txtA2GCameraAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtA2GCameraAlt.Text
        End If
        i = i + 1

        sa(i) = "maxRippleCount " & Me.cntWeapons.lblMaxRippleCountVal.Text
        If Me.cntWeapons.txtMaxRippleCount.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtMaxRippleCount.Text
        End If
        i = i + 1

        ''---------------------------------------------------------------------------------------------
        '' Rockets
        ''---------------------------------------------------------------------------------------------
        sa(i) = "#-----------------------------------------------------"
        i = i + 1
        sa(i) = "# Rockets"
        i = i + 1
        sa(i) = "#-----------------------------------------------------"
        i = i + 1

        ' Like canDoGunStrafe, this flag is taken from a checkbox and emitted as 1 or 0.
        If Me.cntWeapons.chbRktAltIsAgl.Checked = True Then
            sa(i) = "rktAltIsAgl 1"
        Else
            sa(i) = "rktAltIsAgl 0"
        End If
        If Me.cntWeapons.txtRktAltIsAgl.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktAltIsAgl.Text
        End If
        i = i + 1

        sa(i) = "rktHighAlt " & Me.cntWeapons.lblRktHighAltVal.Text
        If Me.cntWeapons.txtRktHighAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktHighAlt.Text
        End If
        i = i + 1

        sa(i) = "rktPreferedAlt " & Me.cntWeapons.lblRktPreferedAltVal.Text
        If Me.cntWeapons.txtRktPreferedAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktPreferedAlt.Text
        End If
        i = i + 1

        sa(i) = "rktLowAlt " & Me.cntWeapons.lblRktLowAltVal.Text
        If Me.cntWeapons.txtRktLowAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktLowAlt.Text
        End If
        i = i + 1


        sa(i) = "rktEmergencyAlt " & Me.cntWeapons.lblRktEmergencyAltVal.Text
        If Me.cntWeapons.txtRktEmergencyAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktEmergencyAlt.Text
        End If
        i = i + 1


        sa(i) = "rktFireRange " & Me.cntWeapons.lblRktFireRangeVal.Text
        If Me.cntWeapons.txtRktFireRange.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktFireRange.Text
        End If
        i = i + 1

        sa(i) = "rktPopupRange " & Me.cntWeapons.lblRktPopupRangeVal.Text
        If Me.cntWeapons.txtRktPopupRange.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktPopupRange.Text
        End If
        i = i + 1

        sa(i) = "rktPopupAlt " & Me.cntWeapons.lblRktPopupAltVal.Text
        If Me.cntWeapons.txtRktPopupAlt.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntWeapons.txtRktPopupAlt.Text
        End If
        i = i + 1

        ' Shrinks the array to its first i elements (32 here), dropping the unused empty slots at
        ' the end. The join loop below is bounded by i as well.
        Array.Resize(sa, i)

        Dim j As Integer
        For j = 0 To i - 1
            ' Every line, including the last, is followed by vbCrLf, so the result ends with a
            ' line break. Callers that concatenate sections therefore get clean line boundaries.
            strResult = strResult & sa(j) & vbCrLf
        Next

        Return strResult

    End Function
    ''' <summary>
    ''' Builds one camera section: three '#' header lines and four TopGunCamera lines, seven lines
    ''' in all, joined the same way as in CreateWeapons.
    ''' </summary>
    Private Function CreateCamera() As String
        Dim strResult As String = ""

        Dim sa(100) As String
        Dim strLine As String
        Dim i As Integer
        ''---------------------------------------------------------------------------------------------
        '' Camera View
        ''---------------------------------------------------------------------------------------------
        i = 0
        sa(i) = "#-----------------------------------------------------"
        i = i + 1
        sa(i) = "# Camera View TopGun"
        i = i + 1
        sa(i) = "#-----------------------------------------------------"
        i = i + 1

        'TopGunCamera1 1454.3 1507.3 -10.0      0.000000 -2.000008 0.000000   21.000000
        strLine = Me.cntView.lblTopGunCamera1Val.Text
        ' The line is built in stages: the camera's value label, then X Y Z, then RotX RotY RotZ,
        ' then Fov, all separated by single spaces. That fixed order is the field order of the
        ' output line.
        strLine = strLine & " " & Me.cntView.lblTopGunCamera1Val_X.Text & " " & Me.cntView.lblTopGunCamera1Val_Y.Text & " " & Me.cntView.lblTopGunCamera1Val_Z.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera1Val_RotX.Text & " " & Me.cntView.lblTopGunCamera1Val_RotY.Text & " " & Me.cntView.lblTopGunCamera1Val_RotZ.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera1Val_Fov.Text

        ' The key is prefixed only after the whole field string is assembled. For example, a value
        ' label "1" and fields "10 20 30 0 -2 0 21" give "TopGunCamera1 1 10 20 30 0 -2 0 21".
        sa(i) = "TopGunCamera1 " & strLine
        If Me.cntView.txtTopGunCamera1.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntView.txtTopGunCamera1.Text
        End If
        i = i + 1


        'TopGunCamera2 1454.3 1507.3 834      0.000000 -2.000008 0.000000   21.000000
        strLine = Me.cntView.lblTopGunCamera2Val.Text
        ' strLine is reused, but the first assignment for each camera overwrites it, so nothing
        ' from the previous camera carries over.
        strLine = strLine & " " & Me.cntView.lblTopGunCamera2Val_X.Text & " " & Me.cntView.lblTopGunCamera2Val_Y.Text & " " & Me.cntView.lblTopGunCamera2Val_Z.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera2Val_RotX.Text & " " & Me.cntView.lblTopGunCamera2Val_RotY.Text & " " & Me.cntView.lblTopGunCamera2Val_RotZ.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera2Val_Fov.Text

        sa(i) = "TopGunCamera2 " & strLine
        If Me.cntView.txtTopGunCamera2.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntView.txtTopGunCamera2.Text
        End If
        i = i + 1

        'TopGunCamera3 1600      2000. 834      0.000000 0.000000 0.000000   21.000000
        strLine = Me.cntView.lblTopGunCamera3Val.Text
        ' Camera 3 reads its own set of labels; no field is copied from cameras 1 or 2, whatever
        ' the example comment above shows.
        strLine = strLine & " " & Me.cntView.lblTopGunCamera3Val_X.Text & " " & Me.cntView.lblTopGunCamera3Val_Y.Text & " " & Me.cntView.lblTopGunCamera3Val_Z.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera3Val_RotX.Text & " " & Me.cntView.lblTopGunCamera3Val_RotY.Text & " " & Me.cntView.lblTopGunCamera3Val_RotZ.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera3Val_Fov.Text

        sa(i) = "TopGunCamera3 " & strLine
        If Me.cntView.txtTopGunCamera3.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntView.txtTopGunCamera3.Text
        End If
        i = i + 1

        'TopGunCamera4 1454.3 1507.3 834      0.000000 -2.000008 0.000000   21.000000
        strLine = Me.cntView.lblTopGunCamera4Val.Text
        ' Camera 4 follows the same staged build, so all four camera lines always have the same
        ' field count.
        strLine = strLine & " " & Me.cntView.lblTopGunCamera4Val_X.Text & " " & Me.cntView.lblTopGunCamera4Val_Y.Text & " " & Me.cntView.lblTopGunCamera4Val_Z.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera4Val_RotX.Text & " " & Me.cntView.lblTopGunCamera4Val_RotY.Text & " " & Me.cntView.lblTopGunCamera4Val_RotZ.Text
        strLine = strLine & " " & Me.cntView.lblTopGunCamera4Val_Fov.Text

        sa(i) = "TopGunCamera4 " & strLine
        If Me.cntView.txtTopGunCamera4.Text <> "" Then
            sa(i) = sa(i) & " #" & Me.cntView.txtTopGunCamera4.Text
        End If
        i = i + 1


        ' Trims the array to the seven filled slots before joining.
        Array.Resize(sa, i)

        Dim j As Integer
        For j = 0 To i - 1
            strResult = strResult & sa(j) & vbCrLf
        Next

        ' Like CreateWeapons, this returns the lines with a trailing CRLF and leaves the controls
        ' unchanged.
        Return strResult

    End Function

End Class
