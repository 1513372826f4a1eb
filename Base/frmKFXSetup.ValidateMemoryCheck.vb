' Validates the grid of output-channel text fields on this form by checking, for each of nine
' indexes, the Closed and Open fields of channels 1 to 8. Each pass first writes "0" into any
' blank field. It then tests each of those sixteen fields for a whole-number value from 0 to 255
' and colours it LightGreen or HotPink. A single flag gathers the results across all passes and is
' returned, so one bad field anywhere makes the result False while every field still gets its
' colour. A progress bar is advanced and the form repainted once per index.
Imports NCD
Imports ConfigurationUtility

Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no As clause, so under Option Strict Off the Boolean held in test comes back as an
    ''' Object.
    ''' </summary>
    Function ValidateMemoryCheck()

        ' Starts True and is only ever set to False below, never back, so it stays True only if
        ' all 144 checks pass (9 indexes times 16 fields).
        Dim test As Boolean = True
        ' Indexes 0 to 8 inclusive give nine passes, one per element of each channel field array.
        For i = 0 To 8
            ' Progress takes the values 0, 20, 40 up to 160 across the nine passes; it is set at
            ' the start of each pass, and nothing sets it after the ninth pass.
            StoreProgress.Value = i * 20
            ' One Try covers all sixteen defaults. If any access in it throws, the remaining
            ' fields for this index keep their text and the error is swallowed without touching
            ' test, so the checks below judge those fields as they stand.
            Try
                ' In VB a string compared with = to Nothing also matches the empty string, so a
                ' blank field becomes "0" and then passes the range check below as 0.
                If OutputChannel_1_Closed(i).text = Nothing Then
                    OutputChannel_1_Closed(i).text = "0"
                End If
                If OutputChannel_1_Open(i).text = Nothing Then
                    OutputChannel_1_Open(i).text = "0"
                End If
                If OutputChannel_2_Closed(i).text = Nothing Then
                    OutputChannel_2_Closed(i).text = "0"
                End If
                If OutputChannel_2_Open(i).text = Nothing Then
                    OutputChannel_2_Open(i).text = "0"
                End If
                If OutputChannel_3_Closed(i).text = Nothing Then
                    OutputChannel_3_Closed(i).text = "0"
                End If
                If OutputChannel_3_Open(i).text = Nothing Then
                    OutputChannel_3_Open(i).text = "0"
                End If
                If OutputChannel_4_Closed(i).text = Nothing Then
                    OutputChannel_4_Closed(i).text = "0"
                End If
                If OutputChannel_4_Open(i).text = Nothing Then
                    OutputChannel_4_Open(i).text = "0"
                End If
                If OutputChannel_5_Closed(i).text = Nothing Then
                    OutputChannel_5_Closed(i).text = "0"
                End If
                If OutputChannel_5_Open(i).text = Nothing Then
                    OutputChannel_5_Open(i).text = "0"
                End If
                If OutputChannel_6_Closed(i).text = Nothing Then
                    OutputChannel_6_Closed(i).text = "0"
                End If
                If OutputChannel_6_Open(i).text = Nothing Then
                    OutputChannel_6_Open(i).text = "0"
                End If
                If OutputChannel_7_Closed(i).text = Nothing Then
                    OutputChannel_7_Closed(i).text = "0"
                End If
                If OutputChannel_7_Open(i).text = Nothing Then
                    OutputChannel_7_Open(i).text = "0"
                End If
                If OutputChannel_8_Closed(i).text = Nothing Then
                    OutputChannel_8_Closed(i).text = "0"
                End If
                If OutputChannel_8_Open(i).text = Nothing Then
                    OutputChannel_8_Open(i).text = "0"
                End If

            Catch

            End Try

            ' Int converts the text to a number and rounds down toward negative infinity. So
            ' "12.7" gives 12 and passes, "255.9" gives 255 and passes, "-0.5" gives -1 and fails,
            ' and "300" gives 300 and fails on the upper bound. Non-numeric text such as "abc"
            ' throws and lands in the Catch. And does not short-circuit, so both bounds are always
            ' evaluated. Each field has its own Try, so one failure does not stop the others from
            ' being coloured.
            Try
                'Channel 1
                If ((Int(OutputChannel_1_Closed(i).text) >= 0) And (Int(OutputChannel_1_Closed(i).text) <= 255)) Then
                    OutputChannel_1_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_1_Closed(i).BackColor = Color.HotPink
                    ' Clearing the flag instead of returning keeps the loop going, so every
                    ' invalid field across all indexes is highlighted in one run.
                    test = False
                End If
            Catch ex As Exception
                ' Text that cannot be converted is treated the same as an out-of-range number: a
                ' pink background and a failed result.
                OutputChannel_1_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 1
                If ((Int(OutputChannel_1_Open(i).text) >= 0) And (Int(OutputChannel_1_Open(i).text) <= 255)) Then
                    ' Every path sets BackColor, so a field marked pink on an earlier call turns
                    ' green once its value is corrected and this runs again.
                    OutputChannel_1_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_1_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_1_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 2
            Try
                ' Same test and colouring as channel 1; the blocks for channels 2 to 8 differ only
                ' in which field array they read.
                If ((Int(OutputChannel_2_Closed(i).text) >= 0) And (Int(OutputChannel_2_Closed(i).text) <= 255)) Then
                    OutputChannel_2_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_2_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_2_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 2
                If ((Int(OutputChannel_2_Open(i).text) >= 0) And (Int(OutputChannel_2_Open(i).text) <= 255)) Then
                    OutputChannel_2_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_2_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_2_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 3
            Try
                If ((Int(OutputChannel_3_Closed(i).text) >= 0) And (Int(OutputChannel_3_Closed(i).text) <= 255)) Then
                    OutputChannel_3_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_3_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_3_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 3
                If ((Int(OutputChannel_3_Open(i).text) >= 0) And (Int(OutputChannel_3_Open(i).text) <= 255)) Then
                    OutputChannel_3_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_3_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_3_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 4
            Try
                If ((Int(OutputChannel_4_Closed(i).text) >= 0) And (Int(OutputChannel_4_Closed(i).text) <= 255)) Then
                    OutputChannel_4_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_4_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_4_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 4
                If ((Int(OutputChannel_4_Open(i).text) >= 0) And (Int(OutputChannel_4_Open(i).text) <= 255)) Then
                    OutputChannel_4_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_4_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_4_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 5
            Try
                If ((Int(OutputChannel_5_Closed(i).text) >= 0) And (Int(OutputChannel_5_Closed(i).text) <= 255)) Then
                    OutputChannel_5_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_5_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_5_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 5
                If ((Int(OutputChannel_5_Open(i).text) >= 0) And (Int(OutputChannel_5_Open(i).text) <= 255)) Then
                    OutputChannel_5_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_5_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_5_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 6
            Try
                If ((Int(OutputChannel_6_Closed(i).text) >= 0) And (Int(OutputChannel_6_Closed(i).text) <= 255)) Then
                    OutputChannel_6_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_6_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_6_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 6
                If ((Int(OutputChannel_6_Open(i).text) >= 0) And (Int(OutputChannel_6_Open(i).text) <= 255)) Then
                    OutputChannel_6_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_6_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_6_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 7
            Try
                If ((Int(OutputChannel_7_Closed(i).text) >= 0) And (Int(OutputChannel_7_Closed(i).text) <= 255)) Then
                    OutputChannel_7_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_7_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_7_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 7
                If ((Int(OutputChannel_7_Open(i).text) >= 0) And (Int(OutputChannel_7_Open(i).text) <= 255)) Then
                    OutputChannel_7_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_7_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_7_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            'Channel 8
            Try
                ' Channel 8 is the last pair checked for this index; after its Open field the pass
                ' ends with a repaint.
                If ((Int(OutputChannel_8_Closed(i).text) >= 0) And (Int(OutputChannel_8_Closed(i).text) <= 255)) Then
                    OutputChannel_8_Closed(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_8_Closed(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_8_Closed(i).BackColor = Color.HotPink
                test = False
            End Try
            Try
                'Channel 8
                If ((Int(OutputChannel_8_Open(i).text) >= 0) And (Int(OutputChannel_8_Open(i).text) <= 255)) Then
                    OutputChannel_8_Open(i).BackColor = Color.LightGreen
                Else
                    OutputChannel_8_Open(i).BackColor = Color.HotPink
                    test = False
                End If
            Catch ex As Exception
                OutputChannel_8_Open(i).BackColor = Color.HotPink
                test = False
            End Try
            ' Repaints the form at once, so the new colours and progress value appear during the
            ' loop rather than only after the function returns.
            Me.Refresh()
        Next

        ' True only if no field at any of the nine indexes was out of range or unreadable.
        Return test
    End Function
End Class
