' Checks the setup form's grid of numeric text boxes before the user may continue. The grid has
' eight output channels, and each channel has a Closed array and an Open array of boxes.
' ValidateMemoryCheck first turns every blank box into "0". It then tests each value against the
' range 0 to 255, painting the box light green when it fits and hot pink when it is out of range
' or cannot be read as a number. A False result means at least one box was painted pink during
' that pass.
Partial Class frmMirWSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks indexes 0 through 8 of all sixteen arrays, which is 144 boxes. Every box is tested
    ''' and recoloured on each call, even after an earlier box has failed, so all bad entries show
    ''' at once. No return type is declared, so the Boolean comes back boxed as an Object.
    ''' </summary>
    Public Function ValidateMemoryCheck()
        ' Starts True and is only ever set to False, never back. One pink box at any index
        ' therefore decides the result.
        Dim bolAllowContinue As Boolean = True
        ' Nine indexes, 0 to 8 inclusive. Each array must hold at least nine controls, or the
        ' accesses below throw.
        For i = 0 To 8
            ' Blank boxes become "0" before validation, so an empty entry passes as zero and turns
            ' green. All sixteen fills share this one Try with an empty Catch. If any access here
            ' throws, the channels after it keep their blanks for this index, and the checks below
            ' paint those pink because an empty string cannot be converted.
            Try
                If OutputChannel_1_Closed(i).text = vbNullString Then OutputChannel_1_Closed(i).text = "0"
                If OutputChannel_1_Open(i).text = vbNullString Then OutputChannel_1_Open(i).text = "0"

                ' The fill order matches the check order below, channel 1 through 8, Closed before
                ' Open.
                If OutputChannel_2_Closed(i).text = vbNullString Then OutputChannel_2_Closed(i).text = "0"
                If OutputChannel_2_Open(i).text = vbNullString Then OutputChannel_2_Open(i).text = "0"

                If OutputChannel_3_Closed(i).text = vbNullString Then OutputChannel_3_Closed(i).text = "0"
                If OutputChannel_3_Open(i).text = vbNullString Then OutputChannel_3_Open(i).text = "0"

                If OutputChannel_4_Closed(i).text = vbNullString Then OutputChannel_4_Closed(i).text = "0"
                If OutputChannel_4_Open(i).text = vbNullString Then OutputChannel_4_Open(i).text = "0"

                If OutputChannel_5_Closed(i).text = vbNullString Then OutputChannel_5_Closed(i).text = "0"
                If OutputChannel_5_Open(i).text = vbNullString Then OutputChannel_5_Open(i).text = "0"

                If OutputChannel_6_Closed(i).text = vbNullString Then OutputChannel_6_Closed(i).text = "0"
                If OutputChannel_6_Open(i).text = vbNullString Then OutputChannel_6_Open(i).text = "0"

                If OutputChannel_7_Closed(i).text = vbNullString Then OutputChannel_7_Closed(i).text = "0"
                If OutputChannel_7_Open(i).text = vbNullString Then OutputChannel_7_Open(i).text = "0"

                If OutputChannel_8_Closed(i).text = vbNullString Then OutputChannel_8_Closed(i).text = "0"
                If OutputChannel_8_Open(i).text = vbNullString Then OutputChannel_8_Open(i).text = "0"
            Catch

            End Try
            ' Each box gets its own Try, so one unreadable value does not stop the rest from being
            ' checked and coloured. Int converts the text to a number and rounds it down before
            ' the range test. For example, "255.9" floors to 255 and passes, while "-0.5" floors
            ' to -1 and fails. Text such as "abc" throws and lands in the Catch.
            Try
                ' And does not short-circuit, so both conversions run. That does no harm here,
                ' because bad text already throws in the first conversion.
                If Int(OutputChannel_1_Closed(i).text) >= 0 And Int(OutputChannel_1_Closed(i).text) <= 255 Then
                    OutputChannel_1_Closed(i).BackColor = Color.LightGreen
                Else
                    ' Out of range, for example 256 or -1. The box turns pink and the overall
                    ' result becomes False, but checking carries on with the next box.
                    OutputChannel_1_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                ' Reached when the text cannot be converted to a number. It is handled exactly
                ' like an out-of-range value.
                OutputChannel_1_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                ' The Open box at the same index gets the identical test, independent of whether
                ' the Closed box passed.
                If Int(OutputChannel_1_Open(i).text) >= 0 And Int(OutputChannel_1_Open(i).text) <= 255 Then
                    OutputChannel_1_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_1_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_1_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #2
            Try
                ' Channels 2 to 8 repeat the same pattern on their own arrays. Changing the
                ' accepted range means editing all sixteen range tests, one per array.
                If Int(OutputChannel_2_Closed(i).text) >= 0 And Int(OutputChannel_2_Closed(i).text) <= 255 Then
                    OutputChannel_2_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_2_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_2_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                If Int(OutputChannel_2_Open(i).text) >= 0 And Int(OutputChannel_2_Open(i).text) <= 255 Then
                    OutputChannel_2_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_2_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_2_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #3
            Try
                If Int(OutputChannel_3_Closed(i).text) >= 0 And Int(OutputChannel_3_Closed(i).text) <= 255 Then
                    OutputChannel_3_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_3_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_3_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                ' Same test for channel 3's Open box. A value of 255 passes, because the upper
                ' bound is inclusive.
                If Int(OutputChannel_3_Open(i).text) >= 0 And Int(OutputChannel_3_Open(i).text) <= 255 Then
                    OutputChannel_3_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_3_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_3_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #4
            Try
                If Int(OutputChannel_4_Closed(i).text) >= 0 And Int(OutputChannel_4_Closed(i).text) <= 255 Then
                    OutputChannel_4_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_4_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_4_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                If Int(OutputChannel_4_Open(i).text) >= 0 And Int(OutputChannel_4_Open(i).text) <= 255 Then
                    OutputChannel_4_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_4_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_4_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #5
            Try
                ' Channel 5 Closed. A value of 0 is inside the range, so a box that was blank and
                ' filled with "0" above always lands here as green.
                If Int(OutputChannel_5_Closed(i).text) >= 0 And Int(OutputChannel_5_Closed(i).text) <= 255 Then
                    OutputChannel_5_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_5_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_5_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                If Int(OutputChannel_5_Open(i).text) >= 0 And Int(OutputChannel_5_Open(i).text) <= 255 Then
                    OutputChannel_5_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_5_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_5_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #6
            Try
                If Int(OutputChannel_6_Closed(i).text) >= 0 And Int(OutputChannel_6_Closed(i).text) <= 255 Then
                    OutputChannel_6_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_6_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_6_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                ' Channel 6 Open. Leading or trailing spaces around a number do not make it fail,
                ' as long as the text still converts.
                If Int(OutputChannel_6_Open(i).text) >= 0 And Int(OutputChannel_6_Open(i).text) <= 255 Then
                    OutputChannel_6_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_6_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_6_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #7
            Try
                If Int(OutputChannel_7_Closed(i).text) >= 0 And Int(OutputChannel_7_Closed(i).text) <= 255 Then
                    OutputChannel_7_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_7_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_7_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                If Int(OutputChannel_7_Open(i).text) >= 0 And Int(OutputChannel_7_Open(i).text) <= 255 Then
                    OutputChannel_7_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_7_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_7_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            'OC #8
            Try
                ' Last channel. After its Open box is checked, the loop moves to the next index.
                ' Boxes are therefore coloured index by index across all channels, not channel by
                ' channel.
                If Int(OutputChannel_8_Closed(i).text) >= 0 And Int(OutputChannel_8_Closed(i).text) <= 255 Then
                    OutputChannel_8_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_8_Closed(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_8_Closed(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

            Try
                ' Final box for this index. With i = 8 this is the last of the 144 checks before
                ' the result is returned.
                If Int(OutputChannel_8_Open(i).text) >= 0 And Int(OutputChannel_8_Open(i).text) <= 255 Then
                    OutputChannel_8_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_8_Open(i).BackColor = Color.HotPink
                    bolAllowContinue = False
                End If
            Catch ex As Exception
                OutputChannel_8_Open(i).BackColor = Color.HotPink
                bolAllowContinue = False
            End Try

        Next

        ' True only if no box was painted pink in this pass. Each box checked here is repainted
        ' green or pink, so colours left from an earlier call are overwritten.
        Return bolAllowContinue
    End Function

End Class
