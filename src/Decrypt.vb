Imports System.Runtime.InteropServices

''' <summary>
''' Main Class Used to Decrypt Files
''' </summary>
''' <remarks></remarks>
Public Class Decrypt

    ''' <summary>
    ''' Decrypt Data
    ''' </summary>
    ''' <param name="buf">Data</param>
    ''' <param name="length">Length</param>
    ''' <remarks></remarks>
    <DllImport("Binaries\dll\decrypt.dll", CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Sub _decrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' Encrypt Data
    ''' </summary>
    ''' <param name="buf"></param>
    ''' <param name="length"></param>
    ''' <remarks></remarks>
    <DllImportAttribute("Binaries\dll\decrypt.dll", CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Sub _encrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' Decrypt file
    ''' </summary>
    ''' <param name="input">in file path</param>
    ''' <param name="output">out file path</param>
    ''' <remarks></remarks>
    Public Shared Sub DecryptFile(ByVal input As String, ByVal output As String)
        Dim data As Byte()
        data = System.IO.File.ReadAllBytes(input)

        _decrypt(data, data.Length)
        System.IO.File.WriteAllBytes(output, data)
    End Sub

End Class
