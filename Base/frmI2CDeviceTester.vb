' A Windows Forms window for testing I2C devices. It shows the bytes of the last command sent and
' received, opens a modal sample dialog for each device chosen in a tree, and writes byte arrays
' to a text log in hex or decimal. The sample dialogs get this form as logWin and share its
' NCDComponent1, so they all talk through one connection. I2C_OUT_FAST frames a write for NCDLib
' and then reads a one-byte reply with Confirm. How the log lines look depends on the current
' cmbDataType and cmbDataFormat choices, which the Load handler sets to their first entries.
Imports ConfigurationUtility

Public Class frmI2CDeviceTester

    ''' <summary>
    ''' Assigned from outside before the form is used, then handed to every sample dialog and to
    ''' each NCDLib read and write; nothing here checks it for Nothing.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the instance is created, so a later change in
    ''' frmBASE does not reach a form that is already open.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Choosing index 0 in all three combos gives the log methods a known start: raw I2C data type
    ''' and hex format. Without it SelectedIndex would be -1.
    ''' </summary>
    Private Sub frmDeviceMemory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        cmbDataFormat.SelectedIndex = 0
        cmbDataType.SelectedIndex = 0
        cmbType.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Fills the four command boxes from NCDLib's most recent transmit and receive strings, so call
    ''' it right after the command whose bytes should be shown.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        ' For a one-way command the receive box shows a fixed message instead of bytes. The
        ' transmit box is always filled from the last transmit.
        If UsingAPI = True Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString() & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        Else
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        End If
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString()
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Process.Start passes the address to the shell. Any exception is swallowed, so a failed
    ''' launch just leaves the form as it was.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_I2C_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' The button caption doubles as the expanded or collapsed state, so changing the "MORE" or
    ''' "LESS" text elsewhere would break the toggle.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' Expanded height reaches the bottom of GroupBox23, plus frmBASE.OSOffset and a
            ' 20-pixel margin. The collapsed height stops at the bottom of Demos.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Demos.Top + Demos.Height + frmBASE.OSOffset
        End If
    End Sub
    ''' <summary>
    ''' Builds the packet 188, port+50, count, then the data bytes. For example, port 0 with data
    ''' &amp;H40, &amp;H01 becomes 188, 50, 2, &amp;H40, &amp;H01. COMMAND and NUMBYTES must fit in
    ''' a byte, so the port is at most 205 and there are at most 255 data bytes.
    ''' </summary>
    Public Sub I2C_OUT_FAST(ByVal I2CPort As Byte, ByVal ParamArray DAT() As Byte)

        Dim COMMAND As Integer = I2CPort + 50
        Dim BYTEPOT As Integer
        Dim NUMBYTES As Integer = DAT.Length
        Dim I As Integer
        ' The upper bound NUMBYTES+2 gives NUMBYTES+3 elements, exactly the three header bytes
        ' plus the data.
        Dim I2CBUS(NUMBYTES + 2) As Byte
        I2CBUS(0) = 188
        I2CBUS(1) = COMMAND
        I2CBUS(2) = NUMBYTES
        For BYTEPOT = 0 To NUMBYTES - 1
            I2CBUS(BYTEPOT + 3) = DAT(BYTEPOT)
        Next
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, I2CBUS)
        ' The byte Confirm returns is not used here. The call only reads the reply that follows
        ' the write.
        Confirm()
    End Sub

    ''' <summary>
    ''' No return type is declared, so this returns Object, holding whatever NCDLib.ReadByteAPI
    ''' gives back.
    ''' </summary>
    Public Function Confirm()
        Dim Ack As Object
        Ack = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Return Ack
    End Function

    ''' <summary>
    ''' Only values 0 and 1 change Label3; any other port value leaves the old text in place.
    ''' </summary>
    Private Sub Port_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Port.Value = 0 Then
            Label3.Text = "0 = Internal I2C Port"
        End If
        If Port.Value = 1 Then
            Label3.Text = "1 = External I2C Port 1"
        End If
    End Sub

    ''' <summary>
    ''' TreeNode.ToString yields "TreeNode: " followed by the node text, so each test compares
    ''' against the exact text set on the node. Renaming a node quietly stops its dialog from
    ''' opening. Each match makes the dialog, points its logWin at this form, gives it the same
    ''' NCDComponent1 and shows it modally. Refresh runs after the dialog closes. A node with no
    ''' match does nothing.
    ''' </summary>
    Private Sub Samples_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Samples.AfterSelect
        If Samples.SelectedNode.ToString = "TreeNode: ADS7828_I2CAD8" Then
            Dim Sample As New frmADS7828_I2CAD8
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: ADS7828_I2CAD24" Then
            Dim Sample As New frmADS7828_I2CAD24
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP3427_I2CADC" Then
            Dim Sample As New frmMCP3427_I2CADC
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP3426_I2CADC" Then
            Dim Sample As New frmMCP3426_I2CADC
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP3425_I2CADC" Then
            Dim Sample As New frmMCP3425_I2CADC
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP100_I2CS" Then
            Dim Sample As New frmTMP100_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BMP180_I2CS" Then
            Dim Sample As New frmBMP180_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MMA8452Q_I2CS" Then
            Dim Sample As New frmMMA8452Q_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: HMC5883_I2CS" Then
            Dim Sample As New frmHMC5883_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TSL4531_I2CS" Then
            Dim Sample As New frmTSL4531_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: HTU21D_I2CS" Then
            Dim Sample As New frmHTU21D_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: HIH6130_I2CS" Then
            Dim Sample As New frmHIH6130_I2CS
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5241_I2CPOT" Then
            Dim Sample As New frmAD5241_I2CPOT
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5252_I2CPOT" Then
            Dim Sample As New frmAD5252_I2CPOT
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5254_I2CPOT" Then
            Dim Sample As New frmAD5254_I2CPOT
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5259_I2CPOT" Then
            Dim Sample As New frmAD5259_I2CPOT
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        ' The node text ends in I2COC, but the form it opens is frmMCP23008_I2COC8.
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008_I2COC" Then
            Dim Sample As New frmMCP23008_I2COC8
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017_I2CR32X" Then
            Dim Sample As New frmMCP23017_I2CR32X
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017_I2CR4X" Then
            Dim Sample As New frmMCP23017_I2CR4X
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5693_I2CDAC" Then
            Dim Sample As New frmAD5693_I2CDAC
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: AD5667_I2CDAC" Then
            Dim Sample As New frmAD5667_I2CDAC
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: SSD1306_I2COLED" Then
            Dim Sample As New frmSSD1306
            Sample.logWin = Me
            Sample.NCDComponent1 = NCDComponent1
            Sample.ShowDialog()
            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Each call adds exactly one line, ending in CRLF.
    ''' </summary>
    Public Sub AddTextLineToLog(ByVal log As String)
        txtLog.AppendText(log & vbCrLf)
    End Sub

    ''' <summary>
    ''' With data type 0 the raw I2C formatter writes the line instead. Otherwise GetData changes
    ''' the bytes first. For example, with data type 1, hex format and data 01 02 the line is
    ''' "Command:(Hex) AA 02 01 02 AF".
    ''' </summary>
    Public Sub AddDataToLog(ByVal data As Byte())
        If cmbDataType.SelectedIndex = 0 Then
            AddRawI2cDataToLog(data)
            Return
        End If
        Dim stringData As New System.Text.StringBuilder()
        If cmbDataFormat.SelectedIndex = 0 Then
            stringData.Append("Command:(Hex) ")
        Else
            stringData.Append("Command:(Dec) ")
        End If
        For Each b As Byte In GetData(data)
            If cmbDataFormat.SelectedIndex = 0 Then
                stringData.AppendFormat("{0:X2} ", b)
            Else
                ' Decimal bytes are padded to three digits, for example 5 shows as 005, so the
                ' columns line up with the hex form.
                stringData.AppendFormat("{0:d3} ", b)
            End If
        Next
        AddTextLineToLog(stringData.ToString())
    End Sub

    ''' <summary>
    ''' Expects the framed layout in the comment below, with the address byte at index 3. The array
    ''' must have at least five elements. A shorter array throws, either when reading index 3 or
    ''' when sizing rawdata.
    ''' </summary>
    Public Sub AddRawI2cDataToLog(ByVal data As Byte())
        If cmbDataType.SelectedIndex <> 0 Then
            Return
        End If
        'AA LL <data> <CS>
        Dim stringData As New System.Text.StringBuilder()
        If cmbDataFormat.SelectedIndex = 0 Then
            stringData.Append("Command:(Hex) ")
        Else
            stringData.Append("Command:(Dec) ")
        End If
        ' Bit 0 of the byte at index 3 is the read/write flag and the upper seven bits are the
        ' device address. For example, &H91 logs as "R 48" in hex.
        If (data(3) And &H1) = 1 Then
            stringData.Append("R ")
        Else
            stringData.Append("W ")
        End If
        Dim address As Byte = CByte(data(3) >> 1)
        If cmbDataFormat.SelectedIndex = 0 Then
            stringData.AppendFormat("{0:X2} ", address)
        Else
            stringData.AppendFormat("{0:d3} ", address)
        End If


        ' New Byte(Length-6) has Length-5 elements. Copying that many from index 4 takes every
        ' byte after the address except the last one, which is the checksum. A 7-byte frame
        ' therefore logs indices 4 and 5.
        Dim rawdata As Byte() = New Byte(data.Length - 6) {}
        Array.Copy(data, 4, rawdata, 0, data.Length - 5)

        For Each b As Byte In rawdata
            If cmbDataFormat.SelectedIndex = 0 Then
                stringData.AppendFormat("{0:X2} ", b)
            Else
                stringData.AppendFormat("{0:d3} ", b)
            End If
        Next
        AddTextLineToLog(stringData.ToString())
    End Sub

    ''' <summary>
    ''' Index 0 returns Nothing. AddDataToLog returns early in that case, so it never loops over
    ''' Nothing. Index 1 wraps the bytes as AA, length, data, checksum. Every other index, -1
    ''' included, returns the input unchanged.
    ''' </summary>
    Public Function GetData(ByVal data As Byte()) As Byte()
        If cmbDataType.SelectedIndex = 0 Then
            Return Nothing
        ElseIf cmbDataType.SelectedIndex = 1 Then
            Dim ntlData As System.Collections.ArrayList = New System.Collections.ArrayList()
            ntlData.Add(&HAA)
            ' The length is stored as one byte by CByte below, so more than 255 data bytes cannot
            ' be converted.
            ntlData.Add(data.Length)
            ntlData.AddRange(data)
            '' Calc Checksum
            Dim sum As Integer = &HAA + data.Length
            For i As Integer = 0 To data.Length - 1
                sum += data(i)
            Next
            ' The checksum is the low byte of &HAA plus the length plus every data byte. For
            ' example, a sum of &H1AF keeps &HAF.
            sum = sum Mod &H100
            ntlData.Add(sum)
            ' The ArrayList holds Integer values (boxed), so each one is narrowed back to a byte
            ' when the result array is filled.
            Dim data2 As Byte() = New Byte(ntlData.Count - 1) {}
            For i As Integer = 0 To ntlData.Count - 1
                data2(i) = CByte(ntlData(i))
            Next
            Return data2
        ElseIf cmbDataType.SelectedIndex = 2 Then
            Return data
        Else
            Return data
        End If
    End Function

    Private Sub cmbDataType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDataType.SelectedIndexChanged

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Only the text log is cleared. The command boxes filled by CMD_Data keep their contents.
        txtLog.Clear()
    End Sub

    Dim txArray(21) As TextBox
    Dim rxArray(17) As TextBox
End Class
