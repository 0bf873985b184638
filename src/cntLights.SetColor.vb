Imports System.Data.SqlClient
Imports System.Math
Imports System.Xml.Serialization
Imports F4Utils
Imports F4Utils.Terrain


Partial Public Class cntLights
    Inherits UserControl

    ''' <summary>
    ''' Refreshes the swatch colour and the RGB text for all twelve lights from each light's combo
    ''' box text. It only writes labels: the ColorN_R/G/B fields are read here and never changed.
    ''' Each block below repeats the same table, so a new or changed preset must be edited in all
    ''' twelve blocks.
    ''' </summary>
    Private Sub SetColor()

        ' Matching is on the combo box's displayed text, so the Case strings must stay in step
        ' with the combo box items. Any other text, including an empty box, falls through to Case
        ' Else.
        Select Case cboLight1Color.Text

            ' "Other" is the only branch that uses this light's stored values. Every preset uses
            ' fixed literals and ignores the stored fields.
            Case "Other"
                ' Stored components are fractions scaled to 0-255. CInt rounds to the nearest
                ' integer with ties to even, e.g. 0.4 * 255 = 102 and 0.5 * 255 = 127.5 gives 128.
                ' Color.FromArgb throws ArgumentException if any result is below 0 or above 255,
                ' so each stored component must stay within 0 to 1. Anything above about 1.002
                ' rounds to 256.
                lblLight1ColorVal.BackColor = Color.FromArgb(CInt(255 * Color1_R), CInt(255 * Color1_G), CInt(255 * Color1_B))
                ' "#0.00" always shows two decimals and at least one leading digit, e.g. 0.4
                ' becomes "0.40" and 1 becomes "1.00". Only the text is rounded; the stored value
                ' keeps its full precision. Format uses the current culture's decimal separator,
                ' while the preset strings below are fixed with a period.
                lblLight1Color2Val.Text = Format(Color1_R, "#0.00") & " " & Format(Color1_G, "#0.00") & " " & Format(Color1_B, "#0.00")
            ' For presets, the swatch and the text are separate literals. The swatch shows the hue
            ' at full brightness, while the text gives the preset's own values: Red paints 255,0,0
            ' but reads "0.40 0.00 0.00". Changing a preset means changing both lines.
            Case "Red"
                ' Color.FromArgb with three arguments sets alpha to 255, so every swatch is fully
                ' opaque. Only BackColor is set on this label, and its text is left as it was.
                lblLight1ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                ' The whole string is assigned as written and never parsed. It uses the same
                ' layout the Other branch builds with Format: three values separated by single
                ' spaces. Presets and custom values therefore read alike in the label.
                lblLight1Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight1ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                ' Green mirrors Red. The text puts 0.40 in the middle component only, while the
                ' swatch shows 0, 255, 0.
                lblLight1Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight1ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                ' Compare this with Other. Storing 0.5 in all three fields and choosing Other
                ' gives 255 * 0.5 = 127.5, which CInt rounds to 128, so that swatch is grey 128,
                ' 128, 128. This preset paints 255, 255, 255 with the same "0.50 0.50 0.50" text.
                lblLight1Color2Val.Text = "0.50 0.50 0.50"
            ' Here too the swatch is not the text scaled by 255. For example, 0.80 * 255 = 204,
            ' yet the swatch's red is 255.
            Case "Burner F18"
                ' Green and blue differ as well. The text's 0.60 * 255 = 153 sits against a swatch
                ' green of 255. The text's 0.30 * 255 = 76.5, which CInt would round to 76, sits
                ' against a swatch blue of 153.
                lblLight1ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight1Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                ' Mig23's swatch differs from F18's only in blue, 102 against 153, while the two
                ' texts differ in green and blue. Blue is the one component where the text scaled
                ' by 255 equals the swatch: 0.40 * 255 = 102. Green gives 0.65 * 255 = 165.75,
                ' which would round to 166, not 255.
                lblLight1ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight1Color2Val.Text = "0.80 0.65 0.40"
            ' Same swatch and text as "White", so an unmatched or empty selection displays as
            ' white.
            Case Else
                ' Unlike Other, this branch never reads Color1_R, Color1_G or Color1_B. Whatever
                ' they hold stays stored but is not shown, and FromArgb here gets only fixed
                ' in-range literals.
                lblLight1ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight1Color2Val.Text = "0.50 0.50 0.50"
        End Select

        ' Lights 2 to 12 repeat the light 1 mapping, each with its own combo box, labels and
        ' ColorN fields. Keep every block's names pointing at its own light number.
        Select Case cboLight2Color.Text

            ' Each block reads only its own light's stored fields. A Color1 name left in this
            ' branch would show light 1's values beside light 2's combo box.
            Case "Other"
                ' The twelve blocks run in sequence. If FromArgb throws here for an out-of-range
                ' Color2 component, the method stops: light 1 has already been refreshed, while
                ' light 2's text and lights 3 to 12 keep whatever they showed after the previous
                ' call.
                lblLight2ColorVal.BackColor = Color.FromArgb(CInt(255 * Color2_R), CInt(255 * Color2_G), CInt(255 * Color2_B))
                lblLight2Color2Val.Text = Format(Color2_R, "#0.00") & " " & Format(Color2_G, "#0.00") & " " & Format(Color2_B, "#0.00")
            Case "Red"
                lblLight2ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight2Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight2ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight2Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight2ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight2Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight2ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight2Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight2ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight2Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight2ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight2Color2Val.Text = "0.50 0.50 0.50"
        End Select

        ' Light 3 follows the same table. A combo box item spelled differently from these Case
        ' strings, such as "Burner F-18", falls to Case Else and shows white with "0.50 0.50
        ' 0.50".
        Select Case cboLight3Color.Text

            Case "Other"
                lblLight3ColorVal.BackColor = Color.FromArgb(CInt(255 * Color3_R), CInt(255 * Color3_G), CInt(255 * Color3_B))
                lblLight3Color2Val.Text = Format(Color3_R, "#0.00") & " " & Format(Color3_G, "#0.00") & " " & Format(Color3_B, "#0.00")
            Case "Red"
                lblLight3ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight3Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight3ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight3Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight3ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight3Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight3ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight3Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight3ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight3Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight3ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight3Color2Val.Text = "0.50 0.50 0.50"
        End Select

        ' Light 4 block. Each branch sets the swatch label's BackColor and the text label's Text.
        ' A branch that set only one of them would leave the other showing the previous
        ' selection's output.
        Select Case cboLight4Color.Text

            Case "Other"
                lblLight4ColorVal.BackColor = Color.FromArgb(CInt(255 * Color4_R), CInt(255 * Color4_G), CInt(255 * Color4_B))
                lblLight4Color2Val.Text = Format(Color4_R, "#0.00") & " " & Format(Color4_G, "#0.00") & " " & Format(Color4_B, "#0.00")
            Case "Red"
                lblLight4ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight4Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight4ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight4Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight4ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight4Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight4ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight4Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight4ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight4Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight4ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight4Color2Val.Text = "0.50 0.50 0.50"
        End Select

        ' Light 5 block. A preset added to some blocks but not this one would make this light
        ' alone fall to Case Else and display as white for that selection.
        Select Case cboLight5Color.Text

            Case "Other"
                lblLight5ColorVal.BackColor = Color.FromArgb(CInt(255 * Color5_R), CInt(255 * Color5_G), CInt(255 * Color5_B))
                lblLight5Color2Val.Text = Format(Color5_R, "#0.00") & " " & Format(Color5_G, "#0.00") & " " & Format(Color5_B, "#0.00")
            Case "Red"
                lblLight5ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight5Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight5ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight5Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight5ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight5Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight5ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight5Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight5ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight5Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight5ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight5Color2Val.Text = "0.50 0.50 0.50"
        End Select

        Select Case cboLight6Color.Text

            Case "Other"
                ' Near the edges of the range, 0.999 formats as "1.00" and scales to 254.745,
                ' which rounds to 255. A stored -0.001 gives -0.255, which rounds to 0 and does
                ' not throw. A stored -0.002 gives -0.51, which rounds to -1 and makes FromArgb
                ' throw.
                lblLight6ColorVal.BackColor = Color.FromArgb(CInt(255 * Color6_R), CInt(255 * Color6_G), CInt(255 * Color6_B))
                lblLight6Color2Val.Text = Format(Color6_R, "#0.00") & " " & Format(Color6_G, "#0.00") & " " & Format(Color6_B, "#0.00")
            Case "Red"
                lblLight6ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight6Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight6ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight6Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight6ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight6Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight6ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight6Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight6ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight6Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight6ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight6Color2Val.Text = "0.50 0.50 0.50"

        End Select

        Select Case cboLight7Color.Text

            Case "Other"
                ' Light 7 reads Color7_R, Color7_G and Color7_B. Like every block, it only reads
                ' stored fields, so repeated calls give the same labels while the combo text and
                ' those fields are unchanged.
                lblLight7ColorVal.BackColor = Color.FromArgb(CInt(255 * Color7_R), CInt(255 * Color7_G), CInt(255 * Color7_B))
                lblLight7Color2Val.Text = Format(Color7_R, "#0.00") & " " & Format(Color7_G, "#0.00") & " " & Format(Color7_B, "#0.00")
            Case "Red"
                lblLight7ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight7Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight7ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight7Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight7ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight7Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight7ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight7Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight7ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight7Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight7ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight7Color2Val.Text = "0.50 0.50 0.50"

        End Select

        Select Case cboLight8Color.Text

            Case "Other"
                ' In the Other branch the swatch and the text come from the same three fields, so
                ' they agree to within rounding. Only the presets can show a swatch that does not
                ' match its text.
                lblLight8ColorVal.BackColor = Color.FromArgb(CInt(255 * Color8_R), CInt(255 * Color8_G), CInt(255 * Color8_B))
                lblLight8Color2Val.Text = Format(Color8_R, "#0.00") & " " & Format(Color8_G, "#0.00") & " " & Format(Color8_B, "#0.00")
            Case "Red"
                lblLight8ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight8Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight8ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight8Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight8ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight8Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight8ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight8Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight8ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight8Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight8ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight8Color2Val.Text = "0.50 0.50 0.50"
        End Select

        Select Case cboLight9Color.Text

            Case "Other"
                ' Light 9 block. A stored Color9_R of 0.4 with Other formats as "0.40" and paints
                ' red 102. The preset "Red" shows the same "0.40" text but paints 255, so two
                ' lights can read alike yet differ in swatch.
                lblLight9ColorVal.BackColor = Color.FromArgb(CInt(255 * Color9_R), CInt(255 * Color9_G), CInt(255 * Color9_B))
                lblLight9Color2Val.Text = Format(Color9_R, "#0.00") & " " & Format(Color9_G, "#0.00") & " " & Format(Color9_B, "#0.00")
            Case "Red"
                lblLight9ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight9Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight9ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight9Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight9ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight9Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight9ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight9Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight9ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight9Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight9ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight9Color2Val.Text = "0.50 0.50 0.50"
        End Select

        Select Case cboLight10Color.Text

            Case "Other"
                ' Light 10 block. A text search for "Light1" also matches Light10, Light11 and
                ' Light12, so include the following character when locating or replacing one
                ' light's names.
                lblLight10ColorVal.BackColor = Color.FromArgb(CInt(255 * Color10_R), CInt(255 * Color10_G), CInt(255 * Color10_B))
                lblLight10Color2Val.Text = Format(Color10_R, "#0.00") & " " & Format(Color10_G, "#0.00") & " " & Format(Color10_B, "#0.00")
            Case "Red"
                lblLight10ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight10Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight10ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight10Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight10ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight10Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight10ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight10Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight10ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight10Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight10ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight10Color2Val.Text = "0.50 0.50 0.50"
        End Select

        Select Case cboLight11Color.Text

            Case "Other"
                ' Light 11's Other branch, traced: a stored 0.2 in each field gives 0.2 * 255 =
                ' 51, so the swatch is 51, 51, 51 and the text reads "0.20 0.20 0.20".
                lblLight11ColorVal.BackColor = Color.FromArgb(CInt(255 * Color11_R), CInt(255 * Color11_G), CInt(255 * Color11_B))
                lblLight11Color2Val.Text = Format(Color11_R, "#0.00") & " " & Format(Color11_G, "#0.00") & " " & Format(Color11_B, "#0.00")
            Case "Red"
                lblLight11ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight11Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight11ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight11Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight11ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight11Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight11ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight11Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight11ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight11Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight11ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight11Color2Val.Text = "0.50 0.50 0.50"
        End Select

        ' Light 12's block is the last one. Each light in this method has its own block with a
        ' combo box, two labels and three ColorN fields.
        Select Case cboLight12Color.Text

            Case "Other"
                lblLight12ColorVal.BackColor = Color.FromArgb(CInt(255 * Color12_R), CInt(255 * Color12_G), CInt(255 * Color12_B))
                lblLight12Color2Val.Text = Format(Color12_R, "#0.00") & " " & Format(Color12_G, "#0.00") & " " & Format(Color12_B, "#0.00")
            Case "Red"
                lblLight12ColorVal.BackColor = Color.FromArgb(255, 0, 0)
                lblLight12Color2Val.Text = "0.40 0.00 0.00"
            Case "Green"
                lblLight12ColorVal.BackColor = Color.FromArgb(0, 255, 0)
                lblLight12Color2Val.Text = "0.00 0.40 0.00"
            Case "White"
                lblLight12ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                lblLight12Color2Val.Text = "0.50 0.50 0.50"
            Case "Burner F18"
                lblLight12ColorVal.BackColor = Color.FromArgb(255, 255, 153)
                lblLight12Color2Val.Text = "0.80 0.60 0.30"
            Case "Burner Mig23"
                lblLight12ColorVal.BackColor = Color.FromArgb(255, 255, 102)
                lblLight12Color2Val.Text = "0.80 0.65 0.40"
            Case Else
                lblLight12ColorVal.BackColor = Color.FromArgb(255, 255, 255)
                ' This final Case Else leaves light 12 white for an empty or unknown selection.
                ' Once this block finishes without an exception, all twelve lights' labels have
                ' been set for this call.
                lblLight12Color2Val.Text = "0.50 0.50 0.50"
        End Select

    End Sub


End Class
