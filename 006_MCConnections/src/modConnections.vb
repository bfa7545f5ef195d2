Module modConnections
    ''' <summary>
    ''' Module-level, so the fields keep whatever the last read put in them.
    ''' </summary>
    Public ActFile As ActivationFile

    ''' <summary>
    ''' Record layout for the random-access read in IsSingleUser. The order and fixed lengths of the
    ''' fields set the byte offsets, so changing any of them misreads existing files.
    ''' </summary>
    Public Structure ActivationFile
        <VBFixedString(25)> Dim Software As String
        <VBFixedString(40)> Dim Company As String
        <VBFixedString(40)> Dim Address1 As String
        <VBFixedString(40)> Dim Address2 As String
        <VBFixedString(30)> Dim Key As String
        Dim SingleUser As Boolean
        <VBFixedString(10)> Dim InstallDate As String
        <VBFixedString(10)> Dim ActivationDate As String
        <VBFixedString(30)> Dim UserKey As String
        <VBFixedString(40)> Dim ModKey1 As String
        <VBFixedString(40)> Dim ModKey2 As String
        Dim CkSum1 As Short
        Dim CkSum2 As Short
        Dim CkDiff As Short
        <VBFixedString(5)> Dim Remote As String
        <VBFixedString(55)> Dim Future As String  'Not used yet.
    End Structure

    Public Function IsSingleUser(Optional ByVal ActPath As String = "") As Boolean
        '*****************************************************************************************
        'This routine opens the Active file to check if single User only installation.
        'Assume single user mode for safety of database in case of error.
        'The activation file path may be passed if already determined.
        '*****************************************************************************************
        On Error GoTo ErrorHandler

        Dim Actnum As Long
        Dim ActPth As String
        Dim clsMod As selveZa.clsModules

        IsSingleUser = True   'assume Single User for Error or missing MC_Act.lic file
        ActPth = ""
        If Trim(ActPath) <> "" Then
            ActPth = ActPath
        Else
            clsMod = New selveZa.clsModules
            ActPth = clsMod.GetAppDataPath() & "\MC_Act.lic"
            clsMod = Nothing
        End If
        If Not System.IO.File.Exists(ActPth) Then Exit Function  'file does not yet exist - failed to install
        ' Files under 200 bytes are not read at all and are treated as single-user.
        If FileLen(ActPth) < 200 Then
            '*** UPGRADED CODE LOOSES CONTENTS OF THE ACTIVATION FILE ON A REBUILD
            '(Probably because it is a hidden file or hidden directory) very long story.
            '**************************
            IsSingleUser = True
            Exit Function
        End If

        Dim RecLen As Long
        Dim Filelength As Integer
        Dim NumRecs As Integer

        ' The record length comes from the structure, so it changes whenever the structure does.
        RecLen = Len(ActFile) ' Get length of record.
        Actnum = FreeFile() ' Get unused file number.
        FileOpen(Actnum, ActPth, OpenMode.Random, , OpenShare.Default, RecLen)
        Filelength = LOF(Actnum) ' Get length of file.
        ' Fix drops any partial trailing record. Only record 1 is read and any later records are
        ' ignored.
        NumRecs = Fix(Filelength / RecLen)
        If NumRecs > 0 Then
            FileGet(Actnum, ActFile, 1)
        End If
        IsSingleUser = ActFile.SingleUser
        FileClose(Actnum)
        Exit Function

' Any failure while opening or reading the file ends up here and returns True after showing the
' error.
ErrorHandler:
        'JIC. If some reason the file cannot be opened, assume single user for safety of the database
        IsSingleUser = True
        MessageBox.Show(ErrorToString(), "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Function
    End Function
End Module
