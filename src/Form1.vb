Public Class Form1

#Region "Utility Procedures"
    '************************************************************************************
    '** Procedure: Form1_Load
    '**
    '** Description: Sets the version label.
    '**
    '** Arguments:  sender As System.Object - Reference to this form.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lVersion As Long

        lVersion = Get_DLL_Version()
        Label12.Text = ((lVersion And &HF000) / &H1000) & "." & _
                       ((lVersion And &HF00) / &H100) & "." & _
                       ((lVersion And &HF0) / &H10) & "." & _
                       (lVersion And &HF)

    End Sub
#End Region

#Region "Communications Functions"
    '************************************************************************************
    '** Procedure: FindDevices_Click
    '**
    '** Description: Finds all of the attached USB-I2C/SPI adapters.  Display the number
    '**     found and adds the serial numbers into the Combo box in the form (Combo1) so
    '**     that a device can be selected.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub FindDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindDevices.Click
        ' Five slots, indices 0 to 4, for the serial numbers written from Serial(0) onward.
        Dim Serial(4) As Integer
        Dim status As Integer
        Dim i As Integer

        ' Clearing first stops a repeated search from listing the same adapters twice.
        Combo1.Items.Clear()
        status = GetSerialNumbers(Serial(0))
        ' The status is the number of adapters found. It is shown as returned, and zero or a
        ' negative value adds no entries.
        Label2.Text = Str(status)

        If status > 0 Then
            For i = 0 To status - 1
                Combo1.Items.Add(Str(Serial(i)))
            Next i
        End If
    End Sub

    '************************************************************************************
    '** Procedure: SendByte_Click
    '**
    '** Description: Sends a byte to the I2C device at the address in the command box
    '**     (Text8).
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub SendByte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendByte.Click
        Dim Status As Byte
        ' CByte("&H" & text) reads the box as hex. The boxes allow two characters, so values run
        ' from 00 to FF. An empty or non-hex entry throws an InvalidCastException. Text8 holds the
        ' device address used by every transfer on this form.
        Status = I2C_SendByte(CByte("&H" & Text8.Text), CByte("&H" & Text4.Text))
        ' Hex writes no leading zero, so a status of 0 shows as "0".
        Label7.Text = Hex(Status)
    End Sub

    '************************************************************************************
    '** Procedure: Combo1_SelectedIndexChanged
    '**
    '** Description: Selects the device based on the serial number selected in the combo
    '**     box (Combo1).
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Reference to the event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        SelectBySerialNumber(CInt(Combo1.Text))
    End Sub

    '************************************************************************************
    '** Procedure: GetFrequency_Click
    '**
    '** Description: Gets the current frequency of the bus and displays it in hertz in
    '**     the label (Label4).
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub GetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetFrequency.Click
        ' Str returns the frequency in decimal with a leading space.
        Label4.Text = Str(I2C_GetFrequency)
    End Sub

    '************************************************************************************
    '** Procedure: SetFrequency_Click
    '**
    '** Description: Sets the frequency of the bus as requested in the textbox in Hz.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs -  Contains no event data.
    '**
    '** Returns: Nothing
    '**
    '************************************************************************************
    Private Sub SetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetFrequency.Click
        ' The frequency is typed in decimal hertz, unlike the hex fields. The seven-character box
        ' caps it at 9999999.
        I2C_SetFrequency(Text2.Text)
    End Sub

    '************************************************************************************
    '** Procedure: ReceiveByte_Click
    '**
    '** Description: Receives a byte from the device at the address in the command window
    '**     (Text8).  It displays the result of this function call in the textbox labeled
    '**     Label7 and displays the value read from the device in the textbox labeled
    '**     Label10.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             ByVal e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub ReceiveByte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveByte.Click
        Dim DataReceived As Byte
        Dim status As Byte
        ' Label10 is set whatever the status. After a failed call it shows whatever DataReceived
        ' holds, which starts at 0.
        status = I2C_ReceiveByte(CByte("&H" & Text8.Text), DataReceived)
        Label10.Text = Hex(DataReceived)
        Label7.Text = Hex(status)
    End Sub

    '************************************************************************************
    '** Procedure: Command9_Click
    '**
    '** Description: Write one byte of data to a device.  The target device is specified
    '**     in the textbox Text8 and contains the device address and the byte to write.
    '**     The subaddress is the register within the device to write the byte to.  The
    '**     result of the function call is displayed in the textbox labeled Label8.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Command9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command9.Click
        Dim Status As Byte
        ' Text3 is the register subaddress and Text7 the data byte. Command8 reads back through
        ' the same Text3, so a write then a read hits the same register.
        Status = I2C_WriteByte(CByte("&H" & Text8.Text), CByte("&H" & Text3.Text), CByte("&H" & Text7.Text))
        Label8.Text = Hex(Status)
    End Sub

    '************************************************************************************
    '** Procedure: Command8_Click
    '**
    '** Description: Reads one byte of data from a device.  The target device is specified
    '**     in the textbox Text8 and contains the device address and the byte to read.
    '**     The subaddress is the register within the device to read.  The result of the
    '**     function call is displayed in the textbox labeled Label8.  The data read from
    '**     the device is displayed in the textbox labeled Label15.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Command8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command8.Click
        Dim DataReceived As Byte
        Dim status As Byte
        status = I2C_ReadByte(CByte("&H" & Text8.Text), CByte("&H" & Text3.Text), DataReceived)
        Label15.Text = Hex(DataReceived)
        Label8.Text = Hex(status)
    End Sub

    '************************************************************************************
    '** Procedure: Command10_Click
    '**
    '** Description: Writes an array of data to a device.  The target device is specified
    '**     in the textbox Text8 and contains the device address.  The array of data to
    '**     write is specified in values in textboxes Text10 through Text17.  The register
    '**     or subaddress to write is specified in the textbox Text6.  The SubaddressType
    '**     flag is always set when writing to 7-bit I2C devices except when communicating
    '**     with the LTC4151 monitor device.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Contains no event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Command10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command10.Click
        ' Nine slots are declared, but the count passed below is 8, so only Data(0) to Data(7) are
        ' sent. Data(8) is never set.
        Dim Data(0 To 8) As Byte
        Dim Status As Byte

        Data(0) = CByte("&H" & Text10.Text)
        Data(1) = CByte("&H" & Text11.Text)
        Data(2) = CByte("&H" & Text12.Text)
        Data(3) = CByte("&H" & Text13.Text)
        Data(4) = CByte("&H" & Text14.Text)
        Data(5) = CByte("&H" & Text15.Text)
        Data(6) = CByte("&H" & Text16.Text)
        Data(7) = CByte("&H" & Text17.Text)
        ' The write passes the Text6 subaddress as a Byte, while the read passes it as a Short.
        ' Text6 allows two hex digits, so both stay within 00 to FF.
        Status = I2C_WriteArray(CByte("&H" & Text8.Text), CByte("&H" & Text6.Text), 8, Data(0))
        Label1.Text = Hex(Status)
    End Sub

    '************************************************************************************
    '** Procedure: Command11_Click
    '**
    '** Description: Reads an array of data from a device.  The target device is specified
    '**     in the textbox Text8 and contains the device address.  The array of data read
    '**     is displayed in the eight labels labeled Label22 through Label29.  The register
    '**     or subaddress is specified in the textbox Text6.  The SubaddressType flag is
    '**     always set when reading from 7-bit I2C devices except OW monitors and multi-port
    '**     I2C and SPI devices (see I2C-SPI-Lib-Interface.pdf, Table 4 for more
    '**     information).
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.EventArgs - Reference to the event data.
    '**
    '** Returns:   Nothing
    '**
    '** Modified:  7/23/2012 - Corrected the second argument of the I2C_ReadArray method by
    '**     casting it as a Short.
    '**
    '************************************************************************************
    Private Sub Command11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command11.Click
        Dim Data(0 To 8) As Byte
        Dim Status As Byte

        Status = I2C_ReadArray(CByte("&H" & Text8.Text), CShort("&H" & Text6.Text), 8, Data(0))
        ' The eight labels change only on status 0, so a failed read leaves the last good values
        ' on screen.
        If Status = 0 Then
            Label22.Text = Hex(Data(0))
            Label23.Text = Hex(Data(1))
            Label24.Text = Hex(Data(2))
            Label25.Text = Hex(Data(3))
            Label26.Text = Hex(Data(4))
            Label27.Text = Hex(Data(5))
            Label28.Text = Hex(Data(6))
            Label29.Text = Hex(Data(7))
        End If
        ' Label1 is shared with the array write, so it shows whichever array call ran last.
        Label1.Text = Hex(Status)
    End Sub
#End Region

#Region "Exit Procedures"
    '************************************************************************************
    '** Procedure: Form1_FormClosed
    '**
    '** Description: When the form is closed we need to close the device by calling 
    '**     ShutdownProcedure.
    '**
    '** Arguments:  sender As System.Object - Reference to the sending object.
    '**             e As System.Windows.Forms.FormClosedEventArgs - Reference the event data.
    '**
    '** Returns:   Nothing
    '**
    '************************************************************************************
    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' FormClosed runs once, after the form has closed, so the device is shut down exactly once
        ' per form.
        ShutdownProcedure()
    End Sub
#End Region

#Region "Alternative to Form.Load event handler"
    ''' <summary>
    ''' Same decoding as Form1_Load. Keep both in step if the version layout changes.
    ''' </summary>
    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Dim lVersion As Long

        lVersion = Get_DLL_Version()
        Label12.Text = ((lVersion And &HF000) / &H1000) & "." & _
                       ((lVersion And &HF00) / &H100) & "." & _
                       ((lVersion And &HF0) / &H10) & "." & _
                       (lVersion And &HF)
    End Sub
#End Region

End Class
