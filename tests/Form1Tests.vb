' Each test shows a real Form1 on the stand-in adapter library, with adapters 1001 and 1002
' attached, and closes it afterwards, which shuts the selected adapter down.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The tests expect status code "1" when nothing acknowledges at the device address in Text8,
    ''' and "2" when no adapter has been selected yet.
    ''' </summary>
    Private Const NoAcknowledge As String = "1"
    Private Const NoAdapter As String = "2"

    ''' <summary>
    ''' ClosingTheFormShutsTheAdapterDown replaces this form with a new one, so Dispose closes
    ''' whichever form is current.
    ''' </summary>
    Private form As New Form1

    Public Sub New()
        ' Adapter serial numbers are listed comma-separated, and the search is expected to show
        ' them in this order as " 1001" and " 1002".
        Environment.SetEnvironmentVariable("I2CSPI_ADAPTERS", "1001,1002")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Sub SelectAdapter(ByVal index As Integer)
        ' Combo1 must be filled by a search before an index can be set, and the tests rely on the
        ' selection switching the active adapter.
        form.FindDevices.PerformClick()
        form.Combo1.SelectedIndex = index
    End Sub

    Private Function WriteThenReadByte(ByVal subaddress As String, ByVal data As String) As String
        form.Text3.Text = subaddress
        form.Text7.Text = data
        ' Command9 writes Text7 at subaddress Text3, and Label8 shows the status, where "0" means
        ' success.
        form.Command9.PerformClick()
        Assert.Equal("0", form.Label8.Text)
        Return ReadByte(subaddress)
    End Function

    Private Function ReadByte(ByVal subaddress As String) As String
        form.Text3.Text = subaddress
        ' Command8 reads back into Label15 as two hex digits, for example "5A".
        form.Command8.PerformClick()
        Return form.Label15.Text
    End Function

    <Fact>
    Public Sub LoadAndVersionButtonShowTheLibraryVersion()
        Assert.Equal("1.0.0.0", form.Label12.Text)
        ' Clearing the label proves that Command2 refills it, rather than the text left over from
        ' loading.
        form.Label12.Text = ""
        form.Command2.PerformClick()
        Assert.Equal("1.0.0.0", form.Label12.Text)
    End Sub

    <Fact>
    Public Sub FindDevicesListsEachAdapterOnceAfterASecondSearch()
        SelectAdapter(1)
        ' A repeated search must replace the list, not append to it, so it still holds two
        ' entries.
        form.FindDevices.PerformClick()
        Assert.Equal(" 2", form.Label2.Text)
        Assert.Equal(New Object() {" 1001", " 1002"}, form.Combo1.Items.Cast(Of Object)().ToArray())
    End Sub

    <Fact>
    Public Sub FindDevicesWithNoneAttachedShowsZeroAndNoEntries()
        Environment.SetEnvironmentVariable("I2CSPI_ADAPTERS", Nothing)
        form.FindDevices.PerformClick()
        Assert.Equal(" 0", form.Label2.Text)
        Assert.Empty(form.Combo1.Items)
    End Sub

    <Fact>
    Public Sub SelectedDeviceKeepsItsOwnBus()
        SelectAdapter(0)
        Assert.Equal("5A", WriteThenReadByte("30", "5A"))
        SelectAdapter(1)
        ' Adapter 1002 was never written, so subaddress 30 reads FF there while 1001 still holds
        ' 5A.
        Assert.Equal("FF", ReadByte("30"))
        SelectAdapter(0)
        Assert.Equal("5A", ReadByte("30"))
    End Sub

    <Fact>
    Public Sub GetFrequencyShowsTheFrequencySetOnEachAdapter()
        SelectAdapter(0)
        form.Text2.Text = "400000"
        form.SetFrequency.PerformClick()
        SelectAdapter(1)
        form.Text2.Text = "50000"
        form.SetFrequency.PerformClick()
        SelectAdapter(0)
        form.GetFrequency.PerformClick()
        Assert.Equal(" 400000", form.Label4.Text)
        SelectAdapter(1)
        form.GetFrequency.PerformClick()
        Assert.Equal(" 50000", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub ReceiveByteReturnsTheByteAtTheSubaddressSent()
        SelectAdapter(0)
        WriteThenReadByte("21", "C3")
        ' Sending 21 first is what makes the receive return the byte stored at 21, here C3.
        form.Text4.Text = "21"
        form.SendByte.PerformClick()
        Assert.Equal("0", form.Label7.Text)
        ' Label7 is cleared so the next assertion shows that ReceiveByte sets its own status.
        form.Label7.Text = ""
        form.ReceiveByte.PerformClick()
        Assert.Equal("C3", form.Label10.Text)
        Assert.Equal("0", form.Label7.Text)
    End Sub

    <Fact>
    Public Sub SendByteToAnAddressWhereNothingAnswersShowsItsErrorCode()
        SelectAdapter(0)
        form.Text8.Text = "B0"
        form.SendByte.PerformClick()
        Assert.Equal(NoAcknowledge, form.Label7.Text)
    End Sub

    <Fact>
    Public Sub WriteByteThenReadByteRoundTrips()
        SelectAdapter(0)
        Assert.Equal("7E", WriteThenReadByte("44", "7E"))
        Assert.Equal("0", form.Label8.Text)
    End Sub

    <Fact>
    Public Sub WriteArrayThenReadArrayRoundTripsEightBytes()
        Dim boxes() As TextBox = {form.Text10, form.Text11, form.Text12, form.Text13, form.Text14, form.Text15, form.Text16, form.Text17}
        Dim labels() As Label = {form.Label22, form.Label23, form.Label24, form.Label25, form.Label26, form.Label27, form.Label28, form.Label29}
        Dim written() As String = {"10", "F1", "22", "D3", "34", "B5", "46", "97"}
        SelectAdapter(0)
        ' Text6 holds the start subaddress, and the eight bytes go to 80 onward.
        form.Text6.Text = "80"
        For i As Integer = 0 To 7
            boxes(i).Text = written(i)
        Next
        form.Command10.PerformClick()
        Assert.Equal("0", form.Label1.Text)
        form.Command11.PerformClick()
        Assert.Equal("0", form.Label1.Text)
        Assert.Equal(written, labels.Select(Function(l) l.Text).ToArray())

        ' A read that fails at B0 must leave the eight labels showing the values of the last
        ' successful read.
        form.Text8.Text = "B0"
        form.Command11.PerformClick()
        Assert.Equal(NoAcknowledge, form.Label1.Text)
        Assert.Equal(written, labels.Select(Function(l) l.Text).ToArray())
    End Sub

    <Fact>
    Public Sub ClosingTheFormShutsTheAdapterDown()
        SelectAdapter(0)
        form.Close()
        form = New Form1
        ' A fresh form has no adapter selected until a search and selection are made.
        form.Show()
        form.Command9.PerformClick()
        Assert.Equal(NoAdapter, form.Label8.Text)
        SelectAdapter(0)
        form.Command9.PerformClick()
        Assert.Equal("0", form.Label8.Text)
    End Sub
End Class
