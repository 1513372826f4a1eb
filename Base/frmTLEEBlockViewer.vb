''' <summary>
''' Opened by the button "TLEE Block Viewer": reads any TLEE block and shows its 16 values, and
''' writes the values shown back to that block.
''' </summary>
Public Class frmTLEEBlockViewer
    Public NCDComponent1 As NCD.NCDComponent

    Private Function Values() As TextBox()
        Return New TextBox() {Value0, Value1, Value2, Value3, Value4, Value5, Value6, Value7, Value8, Value9, Value10, Value11, Value12, Value13, Value14, Value15}
    End Function

    ''' <summary>
    ''' A block that can't be read, or fails its checksum, shows 255 in every value.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim F As Byte() = NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, CInt(Block.Value))
        Dim Boxes As TextBox() = Values()
        For i As Integer = 0 To 15
            Boxes(i).Text = F(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' SaveTLEEBlock limits each value to 0 to 255; the values are shown as written.
    ''' </summary>
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim F(15) As Integer
        Dim Boxes As TextBox() = Values()
        For i As Integer = 0 To 15
            F(i) = CInt(Val(Boxes(i).Text))
        Next
        NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, CInt(Block.Value), F)
        For i As Integer = 0 To 15
            Boxes(i).Text = F(i).ToString
        Next
    End Sub
End Class
