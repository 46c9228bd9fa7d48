' A Windows form that holds one SerialPort together with fixed byte sequences, a header list and
' sized byte and Double buffers as form-level fields, while the constructor builds the designer
' controls and Dispose releases them.
Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    Dim mPort As New SerialPort
    Dim myBuffer As Integer = 500
    ''' <summary>
    ''' Twelve column labels, kept in this order.
    ''' </summary>
    Dim myHeader() As String = {"ID", "Vout1", "Vout2", "Vout3", "DI", "Ain1", "Ain2", "Ain3", "Ain4", "Ain5", "Ain6", "Din"}
    Dim myHexA4() As Byte = {&H41, &H37}
    Dim myHexA5() As Byte = {&H41, &H38}
    Dim myHexA6() As Byte = {&H41, &H39}
    Dim myHexA7() As Byte = {&HD, &HD}
    ''' <summary>
    ''' A VB array declaration gives the upper bound, so this holds 561 bytes (indices 0 to 560);
    ''' likewise each Double array holds 141 values, myHex3 16 bytes and myHex6 4 bytes.
    ''' </summary>
    Dim myHexA8(560) As Byte
    Dim myHexRest() As Byte = {&HD, &HD, &HD}
    Dim myHex10() As Byte = {&H41, &H42, &H0, &H0, &H0}
    Dim myHexA9(140) As Double
    Dim myHexA10(140) As Double
    Dim myHex() As Byte = {&H4F, &H31, &H0, &H0, &HD, &H4F, &H32, &H0, &H0, &HD, &H4F, &H33, &H0, &H0, &HD}
    Dim myHex1() As Byte = {&H4F, &H41, &H0, &H0, &H0, &H0, &H0, &H0, &HD}
    Dim myHex2() As Byte = {&H44, &H4F, &H0, &HD, &HD}
    Dim myHex3(15) As Byte
    Dim myHex4() As Byte = {&H41, &H31, &HD, &HD, &HD, &H41, &H32, &HD, &HD, &HD, &H41, &H33, &HD, &HD, &HD, &H41, &H34, &HD, &HD, &HD, &H41, &H35, &HD, &HD, &HD, &H41, &H36, &HD, &HD, &HD, &H41, &H41, &HD, &HD, &HD}
    Dim myHex5() As Byte = {&H44, &H49, &HD, &HD, &HD}
    Dim myHex6(3) As Byte
    Dim should_I_stop As Boolean = True

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is checked for Nothing before use, and managed cleanup runs only when
        ' disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose runs in either case.
        MyBase.Dispose(disposing)
    End Sub

End Class
