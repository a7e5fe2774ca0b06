''' <summary>
''' Defines fixed-length record layouts for random-access data files, module-wide state shared
''' across the program, and three routines that create or load those files. DataInit writes 372
''' blank room records to file number 1. CodeOpen opens ILL.DAT as file 3 and loads names and
''' categories into Illname and Illbunrui. SeitoOpen opens seito.DAT as file 2 and loads three name
''' and sex slots per record into SeitoName and SeitoSex. Both open routines fill a new, empty file
''' with blank records before reading it.
''' </summary>
Module room
    Structure KanriFile
        Dim kaisei As Short
        Dim ClnSu As Short
        Dim crecsu As Short
        <VBFixedString(232)> Dim setdum As String
        Dim Into As Date
        Dim Grad As Date
        Dim gaku As Short
    End Structure
    Structure IKseito
        Dim Bangou As Short         '出席簿番号
        <VBFixedString(40)> Dim Seito As String
        <VBFixedString(40)> Dim kana As String
        Dim sex As Short
        Dim ChugakuCode As Short    '前中学校コード
        Dim ID As Integer
        <VBFixedArray(2)> Dim GakuNo() As Short    '学年別番号
        <VBFixedString(40)> Dim Address As String
        <VBFixedString(38)> Dim Address2 As String
        Dim kitei As Short
        <VBFixedString(10)> Dim Tban As String
        <VBFixedString(15)> Dim Tell As String
        <VBFixedString(8)> Dim birthDay As String
        <VBFixedString(10)> Dim Into As String
        <VBFixedString(20)> Dim IntoDate As String
        <VBFixedArray(2), VBFixedString(3)> Dim abDay() As String
        <VBFixedString(20)> Dim GradDate As String
        <VBFixedString(10)> Dim GradType As String
        <VBFixedArray(9)> Dim kari2() As Short
        <VBFixedArray(9)> Dim kari3() As Short
        <VBFixedArray(2)> Dim sogo() As Short    '総合的学習
        <VBFixedArray(2)> Dim fixCL() As Byte    '点検箇所 3年間
        <VBFixedArray(2)> Dim total() As Short   '合計
        <VBFixedArray(2)> Dim ryuu() As Short    '留意
        <VBFixedArray(8)> Dim absent() As Short
        <VBFixedString(100)> Dim yobi As String
    End Structure
    Structure IllNameDat
        ''' <summary>
        ''' Five 30-character names plus five 10-character categories make 5×30 + 5×10 = 200 bytes,
        ''' the record length CodeOpen uses to open ILL.DAT.
        ''' </summary>
        <VBFixedArray(4), VBFixedString(30)> Dim kamoku() As String
        <VBFixedArray(4), VBFixedString(10)> Dim bunrui() As String
    End Structure
    Structure SubSeito
        ''' <summary>
        ''' Each SubSeito is 14 + 2 + 4 = 20 bytes, so the three Gaku slots in Seito make 60 bytes,
        ''' the record length SeitoOpen uses for seito.DAT.
        ''' </summary>
        <VBFixedString(14)> Dim Name As String
        <VBFixedString(2)> Dim sex As String
        Dim ID As Integer  'ＩＤ
    End Structure
    Structure Seito
        '1200名分
        <VBFixedArray(2)> Dim Gaku() As SubSeito
    End Structure
    Structure SubRoom
        Dim No As Short
        Dim Ill As Short
        <VBFixedString(5)> Dim inTime As String
        <VBFixedString(7)> Dim outTime As String
        <VBFixedString(4)> Dim Body As String
        Dim Result As Short
        <VBFixedArray(2)> Dim Bikou() As Short
        '施設 or 職員
    End Structure
    Structure RoomDat
        Dim Tenki As Short
        <VBFixedString(4)> Dim Ondo As String
        <VBFixedString(4)> Dim Situdo As String
        <VBFixedString(1000)> Dim comment As String
        ''' <summary>
        ''' VBFixedArray(49) gives 50 entries, indices 0 to 49, the same bounds DataInit re-creates
        ''' with ReDim.
        ''' </summary>
        <VBFixedArray(49)> Dim RoomData() As SubRoom
    End Structure


    Public Admin As Boolean
    Public DataFilename As String
    Public inifile As String
    Public SchoolName As String
    Public SchoolAddress As String
    Public SchoolTell As String
    Public SchoolMaster As String

    Public IllTitle(5) As String
    Public Illname(4, 35) As String
    Public Illbunrui(4, 35) As String
    Public ILLkoumoku(2) As String
    Public RepPrint(15) As String
    Public SignName(5) As String
    Public OrgDiary(3) As String
    Public YoubiDat As String() = {"日", "月", "火", "水", "木", "金", "土"}
    Public NewOld(367) As Short
    Public MonthDay As Short() = {0, 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
    Public CL(12) As Short
    ''' <summary>
    ''' Rows 0 to 2 match the three Gaku slots of a seito.DAT record, and the column is the record
    ''' number, so SeitoOpen never fills column 0.
    ''' </summary>
    Public SeitoName(2, 1200) As String
    Public SeitoSex(2, 1200) As String
    Public tempStr As String
    Public ReportName As String
    Public DataDrv As String
    Public Const CodeMoji As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWX"
    Public selectYear0 As String        'その年の４月からの相対的年度０
    Public selectYear1 As String
    Public PersonLoad As Boolean        '受診生徒を読み込んだ時ＴＲＵＥ
    Public f1 As ValueType = HokenData
    Public f2 As ValueType = SeitoData
    Public f3 As ValueType = IllData
    Public Drv As String
    Public Flag As Integer
    Public Rec As Short
    Public HokenData As RoomDat
    Public SeitoData As Seito
    Public IllData As IllNameDat
    Public IkseitoData As IKseito

    Sub DataInit()
        Dim recNo As Short
        Cursor.Current = Cursors.WaitCursor
        ' 372 records, twelve blocks of 31.
        For recNo = 1 To 372
            HokenData = Nothing
            FilePut(1, HokenData, recNo)
        Next
        ' Assigning Nothing in the first pass leaves RoomData as Nothing, so this pass re-creates
        ' the array before each write and stores blank weather and comment fields. DataInit never
        ' opens file number 1, so that file must already be open.
        For recNo = 1 To 372
            HokenData.Ondo = ""
            HokenData.Situdo = ""
            HokenData.Tenki = 0
            HokenData.comment = ""
            ReDim HokenData.RoomData(49)
            FilePut(1, HokenData, recNo)
        Next
        Cursor.Current = Cursors.Default
    End Sub
    Sub CodeOpen()
        Dim recNo As Short
        Dim j As Short
        ' Clears names from any earlier load, but Illbunrui is not cleared, so categories are only
        ' overwritten for records 1 to 30.
        ReDim Illname(4, 35)
        ' Closing file 3 first lets CodeOpen be called again while ILL.DAT is already open.
        FileClose(3)
        FileOpen(3, Drv + "ILL.DAT", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 200)
        ' An empty file gets 35 blank records, and then IllTitle(0) to IllTitle(4) are stored as
        ' the names in record 32.
        If LOF(3) = 0 Then
            For recNo = 1 To 35
                IllData = Nothing
                FilePut(3, IllData, recNo)
            Next
            Illname(0, 32) = IllTitle(0)
            Illname(1, 32) = IllTitle(1)
            Illname(2, 32) = IllTitle(2)
            Illname(3, 32) = IllTitle(3)
            Illname(4, 32) = IllTitle(4)
            FileGet(3, IllData, 32)
            For j = 0 To 4
                IllData.kamoku(j) = Illname(j, 32)
            Next
            FilePut(3, IllData, 32)
        End If
        ' Records 1 to 30 fill columns 1 to 30. Record 31 and records 33 to 35 are never read, and
        ' column 0 stays empty.
        For recNo = 1 To 30
            FileGet(3, IllData, recNo)
            For j = 0 To 4
                Illname(j, recNo) = TextUp(IllData.kamoku(j))
                Illbunrui(j, recNo) = TextUp(IllData.bunrui(j))
            Next
        Next
        ' Record 32 supplies names only, which are kept in column 32 of Illname.
        FileGet(3, IllData, 32)
        For j = 0 To 4
            Illname(j, 32) = TextUp(IllData.kamoku(j))
        Next
    End Sub

    Public Sub SeitoOpen()
        Dim recNo, J As Short

        FileClose(2)
        FileOpen(2, DataDrv + "seito.DAT", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 60)
        ' A new file gets 1201 default records. Records 1 to 1200 are then read back and rewritten
        ' with an empty name and sex and an ID of 0 in all three slots. Record 1201 keeps its
        ' default contents and is never loaded.
        If LOF(2) = 0 Then
            For recNo = 1 To 1201
                SeitoData = Nothing
                FilePut(2, SeitoData, recNo)
            Next

            For recNo = 1 To 1200
                FileGet(2, SeitoData, recNo)
                For J = 0 To 2
                    SeitoData.Gaku(J).Name = ""
                    SeitoData.Gaku(J).sex = ""
                    SeitoData.Gaku(J).ID = 0
                Next
                FilePut(2, SeitoData, recNo)
            Next
        End If
        ' Slot J of record n lands in SeitoName(J, n) and SeitoSex(J, n); for example, slot 2 of
        ' record 5 goes to (2, 5).
        For recNo = 1 To 1200
            FileGet(2, SeitoData, recNo)
            For J = 0 To 2
                SeitoName(J, recNo) = TextUp(SeitoData.Gaku(J).Name)
                SeitoSex(J, recNo) = TextUp(SeitoData.Gaku(J).sex)
            Next
        Next
    End Sub
End Module
