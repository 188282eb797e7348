Partial Module mFile


    ''' <summary>
    ''' Returns the whole file as one string. The file is opened with OpenOrCreate, so a missing
    ''' file is created empty on disk and no text is returned instead of an error. A bad path or
    ''' a locked file still throws.
    ''' </summary>
    Public Function Read(ByVal Filename As String)


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' This function will read the data from a file, and save the result
        ' into a String variable or return a String value.  The user
        ' supplies the filename.
        '
        ' Example Call:  Text2 = Read("C:\MyFile.Dat")
        '
        ' This function returns a string value.
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


        ' The filename define in the functions parameter
        ' is assigned below to the FileStream object
        ' named FileRead.  The file is opened if one
        ' exits, else a new file is created.
        Dim FileRead As New System.IO.FileStream(Filename, IO.FileMode.OpenOrCreate)

        ' Define a temporary String to read the data from
        ' the file into.
        Dim DataString As String

        ' The StreamReader object named ReadData
        ' opens the file to read.  The file is opened
        ' from the location of the file stream object
        ' FileRead.
        Dim ReadData As New System.IO.StreamReader(FileRead)

        ' All the data in the file is read in one whole
        ' string.
        DataString = ReadData.ReadToEnd

        ' Close the StreamReader Object once all
        ' the data has been read.
        ReadData.Close()

        ' Close the FileStream Object once all
        ' the data has been read.
        FileRead.Close()

        ' No return type is declared, so callers receive the text as Object.
        Read = DataString


    End Function

    ''' <summary>
    ''' Replaces the file's whole contents with DataString and never appends. It declares no
    ''' return type and assigns no result.
    ''' </summary>
    Public Function Save(ByVal Filename As String, ByVal DataString As String)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' This funtion will save String data into a file.  The user
        ' supplies the Filename and Datastring on the calling of
        ' the function.
        '
        ' Example Call:  Save("C:\MyFile.Dat", "This is a string of text.")
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Exists(Filename) Then
            ' This runs before FileMode.Create below opens a new file, so no earlier contents
            ' can survive.
            Delete(Filename)
        End If

        ' Declare a new filestream object named
        ' FileWrite.  It will have Read/Write access and the file will
        ' be created and opened.
        Dim FileWrite As New System.IO.FileStream(Filename, IO.FileMode.Create)

        ' Declare a StreamWriter Object named
        ' WriteData.  It will create and open
        ' the file from the FileStream Object
        ' named FileWrite.
        Dim WriteData As New System.IO.StreamWriter(FileWrite)

        ' Write the data to the file from the
        ' function parameter DataString.
        WriteData.Write(DataString)

        ' Close the StreamWriter Object named
        ' WriteData
        WriteData.Close()

        ' Close the FileStream Object named
        ' FileWrite
        FileWrite.Close()

    End Function

    ''' <summary>
    ''' True when sText ends with the extension, ignoring case and any spaces around the
    ''' extension. For example, ("Report.txt", " txt") compares ".TXT" with ".TXT" and gives
    ''' True, while ("Report.txt2", "txt") gives False.
    ''' </summary>
    Public Function CheckExtension(ByVal sText As String, ByVal sExtension As String) As Boolean
        Dim sTemp As String
        sExtension = Trim(sExtension)
        sExtension = UCase(sExtension)
        If Left(sExtension, 1) = "." Then
        Else
            ' The dot is added when it is missing, so "txt" cannot match a name such as
            ' "mytxt".
            sExtension = "." + sExtension
        End If
        ' When sText is shorter than the extension, Right returns all of it, so the match
        ' fails unless the two strings are equal. Trailing spaces in sText are kept.
        sTemp = Right(sText, Len(sExtension))
        sTemp = UCase(sTemp)
        If sExtension = sTemp Then
            CheckExtension = True
        Else
            CheckExtension = False
        End If
    End Function

    Public Function Exists(ByVal Filename As String) As Boolean
        Return System.IO.File.Exists(Filename)
    End Function

    ''' <summary>
    ''' Deletes the file. A file that isn't there is left as it is.
    ''' </summary>
    Public Sub Delete(ByVal Filename As String)
        System.IO.File.Delete(Filename)
    End Sub

    ''' <summary>
    ''' Creates the folder, and any folder above it, unless it is already there.
    ''' </summary>
    Public Sub Create(ByVal Folder As String)
        System.IO.Directory.CreateDirectory(Folder)
    End Sub

End Module
