' Checks the setup form's grid of channel entries, where each entry should be a whole number from
' 0 to 255. The grid has eight output channels, and each channel has a Closed and an Open array of
' text boxes, all indexed 0 to 8. The single function walks the nine rows in order and advances a
' progress bar once per row. It tests every box on its own, painting it white when the value is in
' range and hot pink when it is not. It returns a pass or fail flag for the whole grid.
Partial Class frmKFXSetup
    Inherits System.Windows.Forms.Form

#Region "Processing State variables"

    ''' <summary>
    ''' Returns True only when all 144 boxes pass (16 arrays of nine boxes each). The function has
    ''' no As clause, so its result is typed Object and holds a boxed Boolean. The flag starts True
    ''' and is only ever set to False, so one bad box fails the whole check while every other box is
    ''' still visited and coloured.
    ''' </summary>
    Public Function ValidateMemoryCheckClear()
        Dim i As Integer
        Dim bResult As Boolean = True

        ' Nine passes, i = 0 to 8, so each of the sixteen arrays must have at least nine elements.
        For i = 0 To 8
            ' Progress is set to i*20 at the start of each row, so it steps through 0, 20, 40 and
            ' so on up to 160 on the ninth row. This line sits outside the Try blocks.
            StoreProgress.Value = i * 20

            Try
                ' Int converts the text to a number and rounds it down. For example, "12.7"
                ' becomes 12 and passes, and "255.9" becomes 255 and also passes. By contrast,
                ' "-0.5" becomes -1 and fails. And does not short-circuit, so Int runs twice on
                ' the same text.
                If (Int(OutputChannel_1_Closed(i).text) >= 0) And (Int(OutputChannel_1_Closed(i).text) <= 255) Then
                    ' Setting the colour back to white clears any pink left from an earlier run
                    ' once the value has been corrected.
                    OutputChannel_1_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_1_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_1_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            ' The same range test and colouring repeat for the Open box and then for channels 2 to
            ' 8. Each box has its own Try, so a failure on one box never skips the boxes after it
            ' in the row.
            Try
                If (Int(OutputChannel_1_Open(i).text) >= 0) And (Int(OutputChannel_1_Open(i).text) <= 255) Then
                    OutputChannel_1_Open(i).BackColor = Color.White
                Else
                    OutputChannel_1_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_1_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_2_Closed(i).text) >= 0) And (Int(OutputChannel_2_Closed(i).text) <= 255) Then
                    OutputChannel_2_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_2_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_2_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_2_Open(i).text) >= 0) And (Int(OutputChannel_2_Open(i).text) <= 255) Then
                    OutputChannel_2_Open(i).BackColor = Color.White
                Else
                    OutputChannel_2_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_2_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_3_Closed(i).text) >= 0) And (Int(OutputChannel_3_Closed(i).text) <= 255) Then
                    OutputChannel_3_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_3_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_3_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_3_Open(i).text) >= 0) And (Int(OutputChannel_3_Open(i).text) <= 255) Then
                    OutputChannel_3_Open(i).BackColor = Color.White
                Else
                    OutputChannel_3_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_3_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_4_Closed(i).text) >= 0) And (Int(OutputChannel_4_Closed(i).text) <= 255) Then
                    OutputChannel_4_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_4_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_4_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                ' Channel 4 follows the same Closed-then-Open order as the others. The order of
                ' checks only matters for which boxes are coloured first on screen, because no box
                ' depends on another box's result.
                If (Int(OutputChannel_4_Open(i).text) >= 0) And (Int(OutputChannel_4_Open(i).text) <= 255) Then
                    OutputChannel_4_Open(i).BackColor = Color.White
                Else
                    OutputChannel_4_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_4_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_5_Closed(i).text) >= 0) And (Int(OutputChannel_5_Closed(i).text) <= 255) Then
                    OutputChannel_5_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_5_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_5_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_5_Open(i).text) >= 0) And (Int(OutputChannel_5_Open(i).text) <= 255) Then
                    OutputChannel_5_Open(i).BackColor = Color.White
                Else
                    OutputChannel_5_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_5_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_6_Closed(i).text) >= 0) And (Int(OutputChannel_6_Closed(i).text) <= 255) Then
                    OutputChannel_6_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_6_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_6_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_6_Open(i).text) >= 0) And (Int(OutputChannel_6_Open(i).text) <= 255) Then
                    OutputChannel_6_Open(i).BackColor = Color.White
                Else
                    OutputChannel_6_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_6_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_7_Closed(i).text) >= 0) And (Int(OutputChannel_7_Closed(i).text) <= 255) Then
                    OutputChannel_7_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_7_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_7_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_7_Open(i).text) >= 0) And (Int(OutputChannel_7_Open(i).text) <= 255) Then
                    OutputChannel_7_Open(i).BackColor = Color.White
                Else
                    OutputChannel_7_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_7_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                If (Int(OutputChannel_8_Closed(i).text) >= 0) And (Int(OutputChannel_8_Closed(i).text) <= 255) Then
                    OutputChannel_8_Closed(i).BackColor = Color.White
                Else
                    OutputChannel_8_Closed(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_8_Closed(i).BackColor = Color.HotPink
                bResult = False
            End Try
            Try
                ' This is the last box of the row. After it, the loop moves on to the next index
                ' and the progress bar steps forward by 20.
                If (Int(OutputChannel_8_Open(i).text) >= 0) And (Int(OutputChannel_8_Open(i).text) <= 255) Then
                    OutputChannel_8_Open(i).BackColor = Color.White
                Else
                    OutputChannel_8_Open(i).BackColor = Color.HotPink
                    bResult = False
                End If
            Catch ex As Exception
                OutputChannel_8_Open(i).BackColor = Color.HotPink
                bResult = False
            End Try

        Next
        ' The caller learns which entries are wrong from the box colours, not from the return
        ' value. This value only says whether any box in any row failed.
        Return bResult

    End Function

#End Region

End Class
