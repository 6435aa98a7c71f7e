Imports System.Security.Cryptography
Imports System.Management
Imports System.Runtime.InteropServices


Public Class SecurityManager

    Public Function GetSerial() As Long
        'Using a management object enumerate through all adapters and retrieve MAC addresses
        Dim objDir As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim result As String = ""
        For Each objAdapter As ManagementObject In objDir.GetInstances()
            If CBool(objAdapter("IPEnabled")) = True Then
                result = objAdapter("MacAddress").ToString()
            End If
        Next
        objDir.Dispose()
        'Helper integer(64 bit)
        Dim seed As Long = 0
        'Helper int value used in cycle to multiply units based on position
        Dim i As Integer = 1
        'Break MAC address for each number or letter and convert to int value
        'Circle through every char in the result variable
        For Each s As Char In result
            'If it is digit then
            If [Char].IsDigit(s) Then
                seed += seed + Integer.Parse(s) * (i * 2)
                '(i*2) is just visual tweak from my side to get slightly bigger unit
                'If it is letter, then
            ElseIf [Char].IsLetter(s) Then
                '.toUppper() just to lower the chance of ommiting upper/lower case letters
                Select Case s.ToString().ToUpper()
                    'Following just creates int based on position in Hexadecimal Number System
                    'So A=10 B=11 C=12 D=13 E=14 F=15
                    Case "A"
                        seed += seed + (10 * (i * 2))
                    Case "B"
                        seed += seed + (11 * (i * 2))
                    Case "C"
                        seed += seed + (12 * (i * 2))
                    Case "D"
                        seed += seed + (13 * (i * 2))
                    Case "E"
                        seed += seed + (14 * (i * 2))
                    Case "F"
                        seed += seed + (15 * (i * 2))
                End Select
            End If
            'Increment i (remember this helps you change unit and increase int by itself)
            i += 1
        Next
        Return seed
    End Function
    Public Function CheckKey(ByVal key As Long) As Boolean
        'Get serial
        Dim serial As Long = GetSerial()

        Dim tempSer As Long = (CLng((serial * serial) + (53 / serial) + (113 * (serial / 4))))
        Return tempSer = key


    End Function

  
   

    Public Function GetMAC() As String
        Dim objDir As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim result As String = ""
        For Each objAdapter As ManagementObject In objDir.GetInstances()
            If CBool(objAdapter("IPEnabled")) = True Then
                result = objAdapter("MacAddress").ToString()
            End If
        Next
        objDir.Dispose()
        Return result
    End Function

End Class
