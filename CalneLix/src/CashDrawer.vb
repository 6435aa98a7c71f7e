''' <summary>
''' Opens a cash drawer in one of two ways. OpenDrawer calls the usbcr.dll functions in sequence:
''' open the device, trigger the drawer with the given ID, then close the device.
''' OpenLogicControlDrawer writes one byte of value 7 to the serial port named in settings, using
''' 9600 baud, 8 data bits, even parity and one stop bit. It waits 100 ms, and the Finally block
''' closes the port even if the write fails.
''' </summary>
Public Class CashDrawer

    Public Declare Function OpenUSBcr Lib "usbcr.dll" () As Long
    Public Declare Function CloseUSBcr Lib "usbcr.dll" () As Long
    Public Declare Function DrawerOpen Lib "usbcr.dll" (ByVal ID As Long) As Long


    Public Sub OpenDrawer(ByVal DrawerId As Long)
        Call OpenUSBcr()

        Call DrawerOpen(DrawerId)

        Call CloseUSBcr()
    End Sub

    Public Sub OpenLogicControlDrawer()

        Dim strPortName As String = Trim(My.Settings.LogicControlComPort)
        Dim comPort As Object = New IO.Ports.SerialPort()
        comPort.PortName() = strPortName
        comPort.BaudRate() = 9600
        comPort.StopBits() = IO.Ports.StopBits.One
        comPort.DataBits() = 8
        comPort.Parity() = IO.Ports.Parity.Even

        Dim TxBuffer(0) As Byte
        TxBuffer(0) = 7

        comPort.Open()
        Try
            comPort.Write(TxBuffer, 0, TxBuffer.Length)

            System.Threading.Thread.Sleep(100)
        Finally
            comPort.Close()
        End Try

    End Sub
End Class
