Public Module HIDComm

    ' The unit's USB vendor and product ID.
    Public Const VendorID As Integer = &H4D8
    Public Const ProductID As Integer = &H3F

    Public MyDeviceDetected As Boolean

    ' One output report: index 0 is the report ID 0, the unit's bytes follow.
    Public Send_Data(64) As Byte

    ' The HID devices that Find_USB searches.
    Public Devices As DeviceList = DeviceList.Local

    Private Stream As HidStream

    Public Function Find_USB() As Boolean
        Dim Device As HidDevice = Devices.GetHidDeviceOrNull(VendorID, ProductID, Nothing, Nothing)

        If Device Is Nothing Then
            If Stream IsNot Nothing Then
                Stream.Dispose()
                Stream = Nothing
            End If
        ElseIf Stream Is Nothing Then
            If Device.TryOpen(Stream) Then
                ' A short timeout lets USB_Receive_Data return at once when no report is waiting.
                Stream.ReadTimeout = 1
            End If
        End If

        MyDeviceDetected = Stream IsNot Nothing
        Return MyDeviceDetected
    End Function

    Public Function USB_Send_Data(ByVal Data() As Byte) As Boolean
        If Stream Is Nothing Then Return False
        Try
            Stream.Write(Data, 0, Data.Length)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function USB_Receive_Data(ByVal Data() As Byte) As Boolean
        If Stream Is Nothing Then Return False
        Try
            Return Stream.Read(Data, 0, Data.Length) > 0
        Catch ex As Exception
            ' A TimeoutException means that no report is waiting.
            Return False
        End Try
    End Function

End Module
