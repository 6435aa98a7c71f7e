Imports System.Runtime.InteropServices

''' <summary>
''' user32 GetLastInputInfo's structure: cbSize is its size in bytes, dwTime the tick count of the
''' last keyboard or mouse input.
''' </summary>
<StructLayout(LayoutKind.Sequential)> _
Public Structure LASTINPUTINFO
    Public cbSize As UInteger
    Public dwTime As UInteger
End Structure
