Imports System.IO
Imports System.Runtime.InteropServices
Imports Un4seen.Bass

''' <summary>
''' Shared helpers that turn game data files into name lists and temporary working files for the
''' forms. Compressed files carry a 16-byte header: the compressed length at offset 8, the original
''' length at 12, and the zlib data from 16. CompressFile writes that header and DecompressFile
''' reads it, and UnPackfile then splits a decompressed container into numbered files by its offset
''' table. GetData picks a loader from My.Settings.Settings_DB_Type: one reads fixed-size records
''' from a copy of a single file, and the other gathers four slot files, then decompresses, unpacks
''' and reads their first part. Both loaders fill the four parallel id and name list boxes on
''' Frm_Main, which Get_TeamsOrPlayerNames later reads to put names into grid rows.
''' </summary>
Module Common

    ''' <summary>
    ''' Decrypt Data
    ''' </summary>
    ''' <param name="buf">Data</param>
    ''' <param name="length">Length</param>
    ''' <remarks></remarks>
    <DllImport("Binaries\dll\decrypt.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Sub _decrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub

    ''' <summary>
    ''' Encrypt Data
    ''' </summary>
    ''' <param name="buf"></param>
    ''' <param name="length"></param>
    ''' <remarks></remarks>
    <DllImportAttribute("Binaries\dll\decrypt.dll", CallingConvention:=CallingConvention.Cdecl)>
    Public Sub _encrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub
#Region "ZLIB Compress And UnCompress"
    ''' <summary>
    ''' Maps zlib's compress: destLen goes in as the capacity of dest and comes back as the number
    ''' of bytes actually written. The return value is the zlib status, where 0 means success.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Binaries\dll\zlib1.dll", EntryPoint:="compress", ExactSpelling:=True, CharSet:=CharSet.Unicode, SetLastError:=True, CallingConvention:=CallingConvention.Cdecl)> _
    Friend Function CompressByteArray(ByVal dest() As Byte, ByRef destLen As Integer, ByVal src() As Byte, ByVal srcLen As Integer) As Integer

    End Function
    ''' <summary>
    ''' Maps zlib's uncompress: dest must be at least as large as the original data, and destLen
    ''' comes back as the number of bytes restored.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Binaries\dll\zlib1.dll", EntryPoint:="uncompress", CallingConvention:=CallingConvention.Cdecl)> _
    Friend Function UncompressByteArray(ByVal dest() As Byte, ByRef destLen As Integer, ByVal src() As Byte, ByVal srcLen As Integer) As Integer

    End Function
    ''' <summary>
    ''' Maps zlib's compressBound, which gives the largest size compress can produce for srcLen
    ''' input bytes, so a buffer of that size never overflows.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Binaries\dll\zlib1.dll", EntryPoint:="compressBound", ExactSpelling:=True, CharSet:=CharSet.Unicode, SetLastError:=True, CallingConvention:=CallingConvention.Cdecl)> _
    Friend Function CompressBound(ByVal srcLen As Integer) As Integer

    End Function
#End Region
    ''' <summary>
    ''' Fixed record counts for the single-file loader. The team table there starts at 808 + 12000 *
    ''' 228 = 2736808, right after the last player record, so changing this count also moves where
    ''' the teams begin.
    ''' </summary>
    Public Players_Count_inEdit As Int32 = 12000
    Public Teams_Count_inEdit As Int32 = 640

    ''' <summary>
    ''' Reverses CompressFile: it takes the lengths from the header and restores the data into a
    ''' buffer sized to the original length.
    ''' </summary>
    Public Sub DecompressFile(ByVal inputfile As String, ByVal outputfile As String, ByVal deleteinput As Boolean)
        ' An empty input does nothing and creates no output, even when deleteinput is True.
        If File.ReadAllBytes(inputfile).Length > 0 Then
            Dim filestream As Stream = New FileStream(inputfile, FileMode.Open)
            Dim binreader As New BinaryReader(filestream)
            binreader.BaseStream.Seek(8, SeekOrigin.Begin)
            ' The compressed length at offset 8 decides how many bytes are read from offset 16.
            Dim subsize As Integer = BitConverter.ToInt32(binreader.ReadBytes(4), 0)
            binreader.BaseStream.Seek(16, SeekOrigin.Begin)
            Dim databuffer() As Byte = binreader.ReadBytes(subsize)
            binreader.BaseStream.Seek(12, SeekOrigin.Begin)
            ' The original length at offset 12 sizes the output buffer. For example, a header
            ' holding 300 at offset 8 and 1000 at offset 12 reads 300 bytes and makes a 1000-byte
            ' buffer.
            Dim fullsize As UInt32 = BitConverter.ToInt32(binreader.ReadBytes(4), 0)
            Dim uncmprdbuffer(fullsize - 1) As Byte
            ' fullsize is passed ByRef, so zlib sets it to the restored length. The whole buffer
            ' is still what gets written out below.
            UncompressByteArray(uncmprdbuffer, fullsize, databuffer, databuffer.Length)
            filestream.Close()
            binreader.Close()

            If Not File.Exists(outputfile) Then
                File.Create(outputfile).Close()
            End If
            File.WriteAllBytes(outputfile, uncmprdbuffer)
            ' The input is deleted only after the output has been written.
            If deleteinput Then
                File.Delete(inputfile)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes a file that DecompressFile can read: a 16-byte header followed by the zlib data. For
    ''' 1000 input bytes that compress to 300, bytes 8 to 11 hold 300, bytes 12 to 15 hold 1000, and
    ''' the file is 316 bytes long.
    ''' </summary>
    Public Sub CompressFile(ByVal inputfile As String, ByVal outputfile As String)
        If File.ReadAllBytes(inputfile).Length > 0 Then
            Dim newinput As Byte() = File.ReadAllBytes(inputfile)
            ' Sizing the buffer by CompressBound means compress always has room for its worst
            ' case.
            Dim sizeofnewout As Int32 = CompressBound(newinput.Length)
            Dim newoutput As Byte() = New Byte(sizeofnewout) {}
            ' compress sets subsize to the length it wrote.
            Dim subsize As Int32 = newoutput.Length
            ' After this call, subsize holds the real compressed length, which is smaller than the
            ' buffer.
            CompressByteArray(newoutput, subsize, newinput, newinput.Length)
            ' The whole oversized buffer is written out first, and the next read takes back only
            ' its first subsize bytes, which trims the data to the exact compressed length.
            File.WriteAllBytes(outputfile, newoutput)
            Dim comfilestream As BinaryReader = New BinaryReader(File.OpenRead(outputfile))
            comfilestream.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim readednew As Byte() = comfilestream.ReadBytes(subsize)
            comfilestream.Close()
            ' As little-endian bytes, 257 is 01 01 00 00 and lands at offsets 1 to 4. The text
            ' copied next starts at offset 3, so only the bytes at offsets 1 and 2 keep the value
            ' 1.
            Dim optionofheader As Int32 = 257
            Dim headerbytes(16) As Byte
            Buffer.BlockCopy(BitConverter.GetBytes(optionofheader), 0, headerbytes, 1, 4)
            Dim weword As String = "WESYS"
            Buffer.BlockCopy(New Text.UTF8Encoding().GetBytes(weword), 0, headerbytes, 3, 5)
            ' The lengths go at offsets 8 and 12, the same places DecompressFile reads them from.
            Buffer.BlockCopy(BitConverter.GetBytes(subsize), 0, headerbytes, 8, 4)
            Buffer.BlockCopy(BitConverter.GetBytes(newinput.Length), 0, headerbytes, 12, 4)
            ' FileMode.Create truncates the output, so the untrimmed buffer written earlier is
            ' replaced.
            Dim newfile As New BinaryWriter(File.Open(outputfile, FileMode.Create))
            newfile.BaseStream.Seek(0, SeekOrigin.Begin)
            newfile.Write(headerbytes)
            ' The header array has 17 bytes, so moving back to 16 lets the data overwrite the last
            ' one and start exactly where DecompressFile expects it.
            newfile.BaseStream.Seek(16, SeekOrigin.Begin)
            newfile.Write(readednew)
            newfile.Close()
        End If
    End Sub

    ''' <summary>
    ''' Splits a container into files named file_0, file_1 and so on, inside a folder named after it
    ''' plus ".upk". The first Int32 is the entry count and the second is where the entry table
    ''' starts.
    ''' </summary>
    Public Sub UnPackfile(ByVal filename As String)
        If File.ReadAllBytes(filename).Length > 0 Then
            ' Any earlier output folder is removed first, because FileMode.CreateNew below throws
            ' when a file of the same name already exists.
            If Directory.Exists(filename & ".upk") Then
                Directory.Delete(filename & ".upk", True)
            End If
            Directory.CreateDirectory(filename & ".upk")

            Dim binread As New BinaryReader(File.OpenRead(filename))
            Dim refnumbers As Integer
            Dim startpos As Integer

            binread.BaseStream.Seek(0, SeekOrigin.Begin)
            refnumbers = binread.ReadInt32
            binread.BaseStream.Seek(4, SeekOrigin.Begin)
            startpos = binread.ReadInt32
            For i As Integer = 0 To refnumbers - 1
                Dim refoffset As Integer, refdatasize As Integer, refextrainfo As Integer
                Dim refdata As Byte()
                ' Each table entry is 12 bytes: a data offset, a data size and one more Int32. For
                ' example, with the table at 32, entry 2 is read from offsets 56, 60 and 64.
                binread.BaseStream.Seek(i * 12 + startpos, SeekOrigin.Begin)
                refoffset = binread.ReadInt32
                binread.BaseStream.Seek(i * 12 + startpos + 4, SeekOrigin.Begin)
                refdatasize = binread.ReadInt32
                binread.BaseStream.Seek(i * 12 + startpos + 8, SeekOrigin.Begin)
                refextrainfo = binread.ReadInt32
                binread.BaseStream.Seek(refoffset, SeekOrigin.Begin)
                refdata = binread.ReadBytes(refdatasize)
                Dim newfile = New BinaryWriter(File.Open(filename & ".upk\" & "file_" & i, FileMode.CreateNew, FileAccess.Write))
                newfile.Write(refdata)
                newfile.Close()
            Next
            binread.Close()
        End If
        ' The source file is deleted whether or not it was empty, so after unpacking only the .upk
        ' folder remains.
        File.Delete(filename)
    End Sub
    ''' <summary>
    ''' Fills column 0 of each grid row with the name that matches the id in column 1. It relies on
    ''' the id and name list boxes holding matching entries at the same index.
    ''' </summary>
    Public Sub Get_TeamsOrPlayerNames(ByVal Source_Grid As Telerik.WinControls.UI.RadGridView, ByVal Source_Data_Id As ListBox, ByVal Source_Data_Names As ListBox)
        If My.Settings.Settings_DB_Type > 0 Then
            Dim Rows_Count As Integer = Source_Grid.Rows.Count
            Dim temp_data As String = "Unknow!!!"
            Dim index As Integer
            Dim PlayerOrTeam_Id As UInt16

            For i1 As Integer = 0 To Rows_Count - 1
                ' The id is held as UInt16, so a cell value outside 0 to 65535 fails the
                ' conversion.
                PlayerOrTeam_Id = Source_Grid.Rows(i1).Cells(1).Value
                temp_data = "Unknow!!!"
                ' The id is matched as exact text. Rows whose id is not found get the "Unknow!!!"
                ' placeholder.
                index = Source_Data_Id.FindStringExact(PlayerOrTeam_Id)
                If index > -1 Then
                    temp_data = Source_Data_Names.Items(index)
                End If
                Source_Grid.Rows(i1).Cells(0).Value = temp_data
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies one entry out of an image file into SoundMaster.TempFolder as Img_tempName_U_Index.
    ''' The image holds a table of 8-byte entries starting at offset 8, with each entry giving an
    ''' offset and then a size. For example, Index 3 reads its offset at 32 and its size at 36. Any
    ''' exception, such as a missing file or a read past the end, is swallowed, and no file is
    ''' written.
    ''' </summary>
    Public Sub ExportbinFromImg(ByVal Img_Path As String, ByVal Img_tempName As String, ByVal Index As Integer)
        Try
            Dim temp_read As New BinaryReader(File.OpenRead(Img_Path))
            temp_read.BaseStream.Seek(Index * 8 + 12, SeekOrigin.Begin)
            Dim Size As Decimal = temp_read.ReadInt32
            temp_read.BaseStream.Seek(Index * 8 + 8, SeekOrigin.Begin)
            Dim Off As Decimal = temp_read.ReadInt32
            temp_read.BaseStream.Seek(Convert.ToInt64(Off), SeekOrigin.Begin)
            Dim readed As Byte() = temp_read.ReadBytes(Convert.ToInt32(Size))
            temp_read.Close()
            Try
                ' Any earlier copy is deleted because FileMode.CreateNew throws when the file
                ' exists.
                If File.Exists(SoundMaster.TempFolder & Img_tempName & "_U_" & Index) Then
                    File.Delete(SoundMaster.TempFolder & Img_tempName & "_U_" & Index)
                End If
                Dim temp_write As BinaryWriter = New BinaryWriter(File.Open(SoundMaster.TempFolder & Img_tempName & "_U_" & Index, FileMode.CreateNew))
                temp_write.BaseStream.Seek(0, SeekOrigin.Begin)
                temp_write.Write(readed)
                temp_write.Close()

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the file in the Img_Path folder whose name carries slot Index, for example
    ''' "x_1975.bin" for Index 1975, to TempFolder &amp; temp_folder_name &amp;
    ''' Img_tempName_U_Index. temp_folder_name is joined without any separator being added, so it
    ''' must carry its own backslashes, as "\Data\" does.
    ''' </summary>
    Public Sub CopybinFromKitserver(ByVal Img_Path As String, ByVal Img_tempName As String, ByVal temp_folder_name As String, ByVal Index As Integer)

        If Not Directory.Exists(SoundMaster.TempFolder & temp_folder_name) Then
            Directory.CreateDirectory(SoundMaster.TempFolder & temp_folder_name)
        End If
        If Directory.Exists(Img_Path) Then
            Dim filenames As String() = Directory.GetFiles(Img_Path)
            For Each file As String In filenames
                ' A file with no slot number in its name is passed over.
                Dim file_id As Integer
                If Not TryGetFileSlot(file, file_id) Then Continue For
                ' When several files carry the same slot, each one is copied over the last, so the
                ' last in GetFiles order wins.
                If file_id = Index Then
                    System.IO.File.Copy(file, SoundMaster.TempFolder & temp_folder_name & Img_tempName & "_U_" & Index, True)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the slot number from a file's name: the part between the last "_" and the last ".".
    ''' For example, "unnamed_12.adx" gives 12. False when there is no whole number there.
    ''' </summary>
    Public Function TryGetFileSlot(ByVal FileName As String, ByRef Slot As Integer) As Boolean
        ' Only the part after the last backslash is kept, so an underscore or dot in a folder name
        ' does not affect the result.
        Dim Name As String = FileName.Substring(FileName.LastIndexOf("\") + 1)
        ' When the name has no underscore, LastIndexOf gives -1 and the slot starts at 0, so
        ' "12.adx" gives 12.
        Dim SlotStart As Integer = Name.LastIndexOf("_") + 1
        Dim SlotEnd As Integer = Name.LastIndexOf(".")
        ' The range check comes first so Substring never gets a negative length. For "a.b_c", the
        ' slot would start at 4 and end at 1, so the result is False. A name with no dot fails the
        ' same way.
        Return SlotEnd >= SlotStart AndAlso Integer.TryParse(Name.Substring(SlotStart, SlotEnd - SlotStart), Slot)
    End Function

    ''' <summary>
    ''' Returns the chosen folder path, or an empty string when the dialog is cancelled.
    ''' </summary>
    Public Function SelectFolder()
        Dim folder As New FolderBrowserDialog
        If folder.ShowDialog() = DialogResult.OK Then
            Return folder.SelectedPath
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' A DB type of 1 uses the single file and 2 uses the slot-file folder. With an empty path, the
    ''' loaders read nothing, so the lists are cleared here so that no stale names remain.
    ''' </summary>
    Public Sub GetData()
        If My.Settings.Settings_DB_Type = 1 Then
            GetDataFromEdit()
        End If
        If My.Settings.Settings_DB_Type = 2 Then
            GetDataFromDt0f()
        End If
        If My.Settings.Settings_DB_Path = "" Then
            Frm_Main.ListBox_Database_Players_Id.Items.Clear()
            Frm_Main.ListBox_Database_Players_Names.Items.Clear()
            Frm_Main.ListBox_Database_Teams_Id.Items.Clear()
            Frm_Main.ListBox_Database_Teams_Names.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Reads player and team names from a working copy of the database file, so the file at the
    ''' configured path is only read once, to copy it.
    ''' </summary>
    Public Sub GetDataFromEdit()
        If Not Directory.Exists(SoundMaster.TempFolder & "data\") Then
            Directory.CreateDirectory(SoundMaster.TempFolder & "data\")
        End If
        Dim com_path As String = My.Settings.Settings_DB_Path
        If Not com_path = "" Then
            If File.Exists(com_path) Then
                Dim com_path_temp As String = "Binaries\temp\data\edit"
                If File.Exists(com_path_temp) Then
                    File.Delete(com_path_temp)
                End If
                File.Copy(com_path, com_path_temp, True)
                Dim file_db_read As BinaryReader = New BinaryReader(File.OpenRead(com_path_temp))


                ''============= Players Database ============= '
                Frm_Main.ListBox_Database_Players_Id.Items.Clear()
                Frm_Main.ListBox_Database_Players_Names.Items.Clear()

                ' Player records are 228 bytes each, starting at 808, with an Int32 id at the
                ' start and a zero-terminated UTF-8 name at offset 50. For example, index 2 starts
                ' at 1264 and its name starts at 1314.
                For index As Integer = 0 To Players_Count_inEdit - 1
                    Dim start_offset_name As Integer = 808
                    Dim size_block As Integer = 228                                 ' Size of Block To First Player
                    Dim current_offset As Integer = index * size_block + start_offset_name    ' Current Player Block
                    Dim Players_Id As Integer
                    Dim Id_offset As Integer = 0
                    Dim Player_Name As String            ' name
                    Dim temp_byte As Byte                ' Temp Data


                    ' Variable Player Name Offset and Size 
                    Dim name_offset As Integer = 50

                    file_db_read.BaseStream.Seek(current_offset + Id_offset, SeekOrigin.Begin)
                    Players_Id = file_db_read.ReadInt32
                    file_db_read.BaseStream.Seek(current_offset + name_offset, SeekOrigin.Begin)
                    temp_byte = file_db_read.ReadByte()
                    ' Scans to the zero terminator. If the file ends before one is found, ReadByte
                    ' throws and the load stops there.
                    While Not temp_byte = 0
                        temp_byte = file_db_read.ReadByte()
                    End While
                    Dim end_offset_name As Integer = file_db_read.BaseStream.Position
                    Dim length_name = end_offset_name - (current_offset + name_offset)
                    file_db_read.BaseStream.Seek(current_offset + name_offset, SeekOrigin.Begin)
                    ' The position is one byte past the terminator, so length_name counts it and
                    ' the minus 1 leaves it out. A name "ABC" at 1314 ends with the position at
                    ' 1318, giving a length of 4 and 3 bytes read.
                    Player_Name = Text.Encoding.UTF8.GetString(file_db_read.ReadBytes(length_name - 1))

                    Frm_Main.ListBox_Database_Players_Id.Items.Add(Players_Id)
                    Frm_Main.ListBox_Database_Players_Names.Items.Add(Player_Name)

                Next
                ''============= Team Database =============''
                Frm_Main.ListBox_Database_Teams_Id.Items.Clear()
                Frm_Main.ListBox_Database_Teams_Names.Items.Clear()

                ' Team records are 1460 bytes each, with the name at their start and an Int16 id
                ' at offset 1444.
                For index As Integer = 0 To Teams_Count_inEdit - 1
                    Dim start_offset_name As Integer = 2736808
                    Dim size_block As Integer = 1460                                    ' Size of Block To First Team
                    Dim current_offset As Integer = index * size_block + start_offset_name       ' Current Team Block
                    Dim Team_Id As Integer
                    Dim Team_Id_Offset As Integer = 1444
                    Dim name_offset As Integer = 0
                    Dim Team_Name As String                                             ' Variable Team Name To Store
                    Dim temp_byte As Byte                                               ' Temp Data

                    file_db_read.BaseStream.Seek(current_offset + Team_Id_Offset, SeekOrigin.Begin)
                    Team_Id = file_db_read.ReadInt16

                    file_db_read.BaseStream.Seek(current_offset + name_offset, SeekOrigin.Begin)
                    temp_byte = file_db_read.ReadByte()
                    While Not temp_byte = 0
                        temp_byte = file_db_read.ReadByte()
                    End While
                    Dim end_offset_name As Integer = file_db_read.BaseStream.Position
                    Dim length_name = end_offset_name - (current_offset + name_offset)
                    file_db_read.BaseStream.Seek(current_offset + name_offset, SeekOrigin.Begin)
                    Team_Name = Text.Encoding.UTF8.GetString(file_db_read.ReadBytes(length_name - 1))


                    Frm_Main.ListBox_Database_Teams_Id.Items.Add(Team_Id)
                    Frm_Main.ListBox_Database_Teams_Names.Items.Add(Team_Name)

                Next
                file_db_read.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the name lists from four slot files. Slots 1975 and 1985 hold player records and
    ''' slots 1979 and 1988 hold team records. Each one is copied, decompressed to ".u", and
    ''' unpacked into a ".u.upk" folder, and the loader then reads that folder's file_0.
    ''' </summary>
    Public Sub GetDataFromDt0f()
        If Not Directory.Exists(SoundMaster.TempFolder & "data\") Then
            Directory.CreateDirectory(SoundMaster.TempFolder & "data\")
        End If

        Dim com_img_path As String = My.Settings.Settings_DB_Path

        CopybinFromKitserver(com_img_path, "0f", "\Data\", 1975)
        CopybinFromKitserver(com_img_path, "0f", "\Data\", 1979)
        CopybinFromKitserver(com_img_path, "0f", "\Data\", 1985)
        CopybinFromKitserver(com_img_path, "0f", "\Data\", 1988)

        Dim file_1975 As String = SoundMaster.TempFolder & "\Data\" & "0f_U_1975"
        Dim file_1979 As String = SoundMaster.TempFolder & "\Data\" & "0f_U_1979"
        Dim file_1985 As String = SoundMaster.TempFolder & "\Data\" & "0f_U_1985"
        Dim file_1988 As String = SoundMaster.TempFolder & "\Data\" & "0f_U_1988"


        ' One failure here, such as a missing slot file making Kill throw, skips the remaining
        ' steps. Whether the later read runs then depends only on which file_0 files exist.
        Try
            DecompressFile(file_1975, file_1975 & ".u", False)
            DecompressFile(file_1979, file_1979 & ".u", False)
            DecompressFile(file_1985, file_1985 & ".u", False)
            DecompressFile(file_1988, file_1988 & ".u", False)
            ' The compressed copies are removed once decompressed. UnPackfile then deletes each
            ' ".u" file, leaving only the unpacked folders.
            Kill(file_1975)
            Kill(file_1979)
            Kill(file_1985)
            Kill(file_1988)
            file_1975 = SoundMaster.TempFolder & "\Data\" & "0f_U_1975.u"
            file_1979 = SoundMaster.TempFolder & "\Data\" & "0f_U_1979.u"
            file_1985 = SoundMaster.TempFolder & "\Data\" & "0f_U_1985.u"
            file_1988 = SoundMaster.TempFolder & "\Data\" & "0f_U_1988.u"
            UnPackfile(file_1975)
            UnPackfile(file_1979)
            UnPackfile(file_1985)
            UnPackfile(file_1988)

        Catch ex As Exception

        End Try

        file_1975 = SoundMaster.TempFolder & "\Data\" & "0f_U_1975.u.upk\file_0"
        file_1979 = SoundMaster.TempFolder & "\Data\" & "0f_U_1979.u.upk\file_0"
        file_1985 = SoundMaster.TempFolder & "\Data\" & "0f_U_1985.u.upk\file_0"
        file_1988 = SoundMaster.TempFolder & "\Data\" & "0f_U_1988.u.upk\file_0"

        ' All four parts are required. If any one is missing, the lists keep their old contents
        ' and a message is shown instead.
        If File.Exists(file_1975) And File.Exists(file_1979) And File.Exists(file_1985) And File.Exists(file_1988) Then


            Frm_Main.ListBox_Database_Players_Id.Items.Clear()
            Frm_Main.ListBox_Database_Players_Names.Items.Clear()
            Frm_Main.ListBox_Database_Teams_Id.Items.Clear()
            Frm_Main.ListBox_Database_Teams_Names.Items.Clear()

            ' The record count is the file length divided by 228, with any trailing partial record
            ' ignored. For example, 456100 bytes gives 2000 records.
            Dim Players_Count As Integer = File.ReadAllBytes(file_1975).Length \ 228
            Dim Reader_1975 As New BinaryReader(File.OpenRead(file_1975))

            '------------ Get Player Server 1975 ------------'
            For index As Integer = 0 To Players_Count - 1

                Dim Players_Id As Integer
                Dim Player_Name As String                     ' Variable Player Name To Store
                Dim temp_byte As Byte                         ' Temp Data

                Reader_1975.BaseStream.Seek(index * 228, SeekOrigin.Begin)
                ' Here the player id is read as Int16 at the record start, unlike the Int32 read
                ' in GetDataFromEdit.
                Players_Id = Reader_1975.ReadInt16

                Reader_1975.BaseStream.Seek(index * 228 + 50, SeekOrigin.Begin)
                temp_byte = Reader_1975.ReadByte()

                While Not temp_byte = 0
                    temp_byte = Reader_1975.ReadByte()
                End While

                Dim end_offset_name As Integer = Reader_1975.BaseStream.Position
                Dim length_name = end_offset_name - (index * 228 + 50)
                Reader_1975.BaseStream.Seek(index * 228 + 50, SeekOrigin.Begin)
                Player_Name = Text.Encoding.UTF8.GetString(Reader_1975.ReadBytes(length_name - 1))


                Frm_Main.ListBox_Database_Players_Id.Items.Add(Players_Id)
                Frm_Main.ListBox_Database_Players_Names.Items.Add(Player_Name)

            Next
            Reader_1975.Close()


            '---------------- Get Teams Server 1979 ----------'
            Dim Teams_Count As Integer = File.ReadAllBytes(file_1979).Length \ 1460
            Dim Reader_1979 As New BinaryReader(File.OpenRead(file_1979))

            For index As Integer = 0 To Teams_Count - 1

                Dim Team_Id As Integer
                Dim Team_Name As String                     ' Variable Team Name To Store
                Dim temp_byte As Byte                       ' Temp Data

                Reader_1979.BaseStream.Seek(index * 1460 + 1444, SeekOrigin.Begin)
                Team_Id = Reader_1979.ReadInt16

                Reader_1979.BaseStream.Seek(index * 1460, SeekOrigin.Begin)
                temp_byte = Reader_1979.ReadByte()

                While Not temp_byte = 0
                    temp_byte = Reader_1979.ReadByte()
                End While

                Dim end_offset_name As Integer = Reader_1979.BaseStream.Position
                Dim length_name = end_offset_name - index * 1460
                Reader_1979.BaseStream.Seek(index * 1460, SeekOrigin.Begin)
                Team_Name = Text.Encoding.UTF8.GetString(Reader_1979.ReadBytes(length_name - 1))


                Frm_Main.ListBox_Database_Teams_Id.Items.Add(Team_Id)
                Frm_Main.ListBox_Database_Teams_Names.Items.Add(Team_Name)

            Next
            Reader_1979.Close()


            '------------ Get Player Server 1985 ------------'
            Dim Players_Count_1 As Integer = File.ReadAllBytes(file_1985).Length \ 228
            Dim Reader_1985 As New BinaryReader(File.OpenRead(file_1985))

            For index As Integer = 0 To Players_Count_1 - 1

                Dim Players_Id As Integer
                Dim Player_Name As String                     ' Variable Player Name To Store
                Dim temp_byte As Byte                         ' Temp Data

                Reader_1985.BaseStream.Seek(index * 228, SeekOrigin.Begin)
                Players_Id = Reader_1985.ReadInt16

                Reader_1985.BaseStream.Seek(index * 228 + 50, SeekOrigin.Begin)
                temp_byte = Reader_1985.ReadByte()

                While Not temp_byte = 0
                    temp_byte = Reader_1985.ReadByte()
                End While

                Dim end_offset_name As Integer = Reader_1985.BaseStream.Position
                Dim length_name = end_offset_name - (index * 228 + 50)
                Reader_1985.BaseStream.Seek(index * 228 + 50, SeekOrigin.Begin)
                Player_Name = Text.Encoding.UTF8.GetString(Reader_1985.ReadBytes(length_name - 1))


                Frm_Main.ListBox_Database_Players_Id.Items.Add(Players_Id)
                Frm_Main.ListBox_Database_Players_Names.Items.Add(Player_Name)

            Next
            Reader_1985.Close()


            '---------------- Get Teams Server 1988 ----------'
            Dim Teams_Count_1 As Integer = File.ReadAllBytes(file_1988).Length \ 1460
            Dim Reader_1988 As New BinaryReader(File.OpenRead(file_1988))


            For index As Integer = 0 To Teams_Count_1 - 1

                Dim Team_Id As Integer
                Dim Team_Name As String                     ' Variable Team Name To Store
                Dim temp_byte As Byte                       ' Temp Data

                Reader_1988.BaseStream.Seek(index * 1460 + 1444, SeekOrigin.Begin)
                Team_Id = Reader_1988.ReadInt16

                Reader_1988.BaseStream.Seek(index * 1460, SeekOrigin.Begin)
                temp_byte = Reader_1988.ReadByte()

                While Not temp_byte = 0
                    temp_byte = Reader_1988.ReadByte()
                End While

                Dim end_offset_name As Integer = Reader_1988.BaseStream.Position
                Dim length_name = end_offset_name - index * 1460
                Reader_1988.BaseStream.Seek(index * 1460, SeekOrigin.Begin)
                Team_Name = Text.Encoding.UTF8.GetString(Reader_1988.ReadBytes(length_name - 1))


                Frm_Main.ListBox_Database_Teams_Id.Items.Add(Team_Id)
                Frm_Main.ListBox_Database_Teams_Names.Items.Add(Team_Name)

            Next
            Reader_1988.Close()
        Else
            MsgBox("Editor Need This Files In Your Dt0f.img Folder :" & vbNewLine & _
                   "[Unnamed_1975 |Unnamed_1979 | Unnamed_1985 | Unnamed_1988]", vbOKOnly, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Plays the file TempFolder\sound\soundtemp_U_slot. Each call frees and reinitializes BASS on
    ''' the default device at 32000 Hz, so any sound already playing stops first.
    ''' </summary>
    Public Sub PlaySound(ByVal slot As Integer)
        Dim str As String = SoundMaster.TempFolder & "\sound\" & "soundtemp_U_" & slot
        Bass.BASS_StreamFree(0)
        Bass.BASS_Free()
        Bass.BASS_Stop()
        Bass.BASS_Start()
        Bass.BASS_Init(-1, 32000, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
        ' The plugin is loaded after BASS_Init, because plugins are attached to the initialized
        ' library instance.
        Bass.BASS_PluginLoad("Binaries\dll\Bass_adx.dll")
        ' If the file is missing or cannot be decoded, the handle is 0 and nothing plays.
        Dim handle As Integer = Bass.BASS_StreamCreateFile(str, 0, 0, BASSFlag.BASS_DEFAULT)
        ' Passing True restarts the channel from its beginning.
        Bass.BASS_ChannelPlay(handle, True)

    End Sub


End Module
