' Stand-in for Un4seen's Bass.Net (the .NET wrapper of the BASS audio library), reduced to the
' members the program calls. There is no sound device here: a played stream prints one line naming
' its file and byte count instead of sounding.
Imports System.Collections.Generic
Imports System.IO

Namespace Un4seen.Bass

    Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
    End Enum

    Public Enum BASSFlag
        BASS_DEFAULT = 0
    End Enum

    Public NotInheritable Class BassNet
        ''' <summary>Checks nothing and unlocks nothing.</summary>
        Public Shared Sub Registration(eMail As String, registrationKey As String)
        End Sub
    End Class

    Public NotInheritable Class Bass
        Private Shared initialized As Boolean
        Private Shared nextHandle As Integer = &H10000
        Private Shared ReadOnly streams As New Dictionary(Of Integer, FileStream)
        Private Shared ReadOnly names As New Dictionary(Of Integer, String)

        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr) As Boolean
            If initialized Then Return False
            initialized = True
            Return True
        End Function

        ''' <summary>Releases every stream; False when BASS was not initialized.</summary>
        Public Shared Function BASS_Free() As Boolean
            For Each handle As Integer In New List(Of Integer)(streams.Keys)
                BASS_StreamFree(handle)
            Next
            Dim was As Boolean = initialized
            initialized = False
            Return was
        End Function

        Public Shared Function BASS_Start() As Boolean
            Return initialized
        End Function

        Public Shared Function BASS_Stop() As Boolean
            Return initialized
        End Function

        ''' <summary>No plugins can be loaded here, so this always returns 0.</summary>
        Public Shared Function BASS_PluginLoad(file As String) As Integer
            Return 0
        End Function

        ''' <summary>Opens the file and returns a handle to it, or 0 when it can't be read.</summary>
        Public Shared Function BASS_StreamCreateFile(file As String, offset As Long, length As Long, flags As BASSFlag) As Integer
            Dim fs As FileStream
            Try
                fs = New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete)
            Catch ex As Exception
                Return 0
            End Try
            nextHandle += 1
            streams(nextHandle) = fs
            names(nextHandle) = file
            Return nextHandle
        End Function

        Public Shared Function BASS_StreamFree(handle As Integer) As Boolean
            Dim fs As FileStream = Nothing
            If Not streams.TryGetValue(handle, fs) Then Return False
            fs.Dispose()
            streams.Remove(handle)
            names.Remove(handle)
            Return True
        End Function

        ''' <summary>Prints "BASS_ChannelPlay: FILE (N bytes)" for an open stream after BASS_Init.</summary>
        Public Shared Function BASS_ChannelPlay(handle As Integer, restart As Boolean) As Boolean
            If Not initialized OrElse Not streams.ContainsKey(handle) Then Return False
            Console.WriteLine("BASS_ChannelPlay: " & names(handle) & " (" & streams(handle).Length & " bytes)")
            Return True
        End Function
    End Class

End Namespace
