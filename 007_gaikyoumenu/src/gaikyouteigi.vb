''' <summary>
''' Holds the shared state for a company overview and moves it between memory and fixed-record files
''' under c:\kosumodum. The state is one TGgaikyoudata record, two sets of 84 account rows, two sets
''' of 24 monthly rows and five month names, all kept in module-level variables. gaikyounyusen
''' reads, writes, backs up or restores each group according to a numeric action code.
''' gaikyoudatasyoki fills the groups with blank or default contents, and gaifdkakunin picks the
''' start-up path. Account and monthly rows are filled by matching codes against the kamoku table,
''' so kamoku must already be loaded before those defaults or reads run.
''' </summary>
Module gaikyouteigi
    ''' <summary>
    ''' First set of account rows. Every loop in this module runs over indices 1 to 84, so element 0
    ''' is never read or written here. In gaikyukamoku.dum these rows occupy records 1 to 84.
    ''' </summary>
    Public gaikamoku1(84) As AccountRecord
    ''' <summary>
    ''' Second set of account rows, stored in gaikyukamoku.dum directly after the first set. Row i
    ''' is record i + 84, so gaikamoku2(10) is record 94.
    ''' </summary>
    Public gaikamoku2(84) As AccountRecord
    ''' <summary>
    ''' Single-record buffer for the account file. Len of this variable sets the record length
    ''' passed to FileOpen, and each row passes through it on its way to or from disk.
    ''' </summary>
    Public gaikamoku0 As AccountRecord
    ''' <summary>
    ''' First set of monthly rows, indices 1 to 24, stored as records 1 to 24 of gaikyutuki.dum.
    ''' </summary>
    Public gaitukibetu1(24) As AccountRecord
    ''' <summary>
    ''' Second set of monthly rows, stored as records 25 to 48. Row i is record i + 24, so
    ''' gaitukibetu2(5) is record 29.
    ''' </summary>
    Public gaitukibetu2(24) As AccountRecord
    ''' <summary>
    ''' Single-record buffer for the monthly file; its length sets the record size used when that
    ''' file is opened.
    ''' </summary>
    Public gaitukibetu0 As AccountRecord
    ''' <summary>
    ''' The one overview record held in memory. It is always read from and written to record 1 of
    ''' gaidata.dum.
    ''' </summary>
    Public gaikyoudata As TGgaikyoudata
    <VBFixedString(10)> Public dummygaitukimei As String
    ''' <summary>
    ''' Month names. Only indices 1 to 5 are moved to or from gaikyumei.dum, through the
    ''' dummygaitukimei buffer.
    ''' </summary>
    <VBFixedString(10)> Public gaitukimei(5) As String
    Public getujusuu(13) As Integer
    Public tukisuu(11) As Integer
    Public tate, yoko As Double
    Public copiyousi As Integer
    Public gaikoumokuno As Integer


    ''' <summary>
    ''' Record layout of gaidata.dum. The field order, fixed string widths and numeric types set
    ''' where each field's bytes fall in the file, and Len(gaikyoudata) gives the record length used
    ''' to open it. Adding, reordering or resizing a field makes existing files read into the wrong
    ''' fields. Any new field also needs a blank value in gaikyoudatasyoki case 0.
    ''' </summary>
    Structure TGgaikyoudata

        Dim seiriban As Long
        ''' <summary>
        ''' A VBFixedString width makes FilePut store exactly that many characters for the field.
        ''' Where one declaration lists several names, every name on that line gets the same width.
        ''' </summary>
        <VBFixedString(10)> Dim yagou As String
        <VBFixedString(34)> Dim houjinnmei As String
        <VBFixedString(6)> Dim kaisihi, kimatuhi As String
        <VBFixedString(3)> Dim yuu1 As String
        <VBFixedString(4)> Dim yuu2 As String
        <VBFixedString(40)> Dim tokoro1 As String
        <VBFixedString(40)> Dim tokoro2 As String
        <VBFixedString(12)> Dim denwa As String
        <VBFixedString(40)> Dim homupege As String
        <VBFixedString(20)> Dim daihyousha As String

        <VBFixedString(16)> Dim jigyounaiyou1, jigyounaiyou2, jigyounaiyou3, jigyounaiyou4 As String
        Dim sousitensuu As Integer
        <VBFixedString(16)> Dim soujyuusho As String
        Dim umisitensuu As Integer
        <VBFixedString(12)> Dim umijyuusho As String
        Dim umisuu, kogaisuu As Integer
        <VBFixedString(12)> Dim kojyuusho As String
        Dim kowariai As Double

        Dim toriflag1, toriflag2, toriflag3 As Integer
        <VBFixedString(12)> Dim nyuaite, nyusina As String
        Dim nyukingaku As Long
        <VBFixedString(12)> Dim deaite, desina As String
        Dim dekingaku As Long
        ''' <summary>
        ''' Together with toriflag1 to toriflag3, these twelve integers are the terms that
        ''' gaikyounyusen case 9 adds up into nyukingaku.
        ''' </summary>
        Dim toriflag4, toriflag5, toriflag6, toriflag7, toriflag8, toriflag9, toriflag10, toriflag11, toriflag12 As Integer
        <VBFixedString(10)> Dim torihiki As String

        <VBFixedString(10)> Dim yakumei1, yakumei2, yakumei3, yakumei4 As String
        Dim yakusuu1, yakusuu2, yakusuu3, yakusuu4, yakusuu5, yakusuu6 As Integer
        Dim yakusuu7, yakusuu8, yakusuu9, yakusuu10, yakusuu11, yakusuu12 As Integer
        ''' <summary>
        ''' yakusuu13 is recomputed in gaikyounyusen case 9 as the total of yakusuu1 to yakusuu12,
        ''' so any value stored here is replaced on that pass.
        ''' </summary>
        Dim yakusuu13 As Integer

        Dim densiflag1, densiflag2, densiflag3, densiflag4, densiflag5, densiflag6, densiflag7, densiflag8, densiflag9, densiflag10, densiflag11, densiflag12, densiflag13, densiflag14, densiflag15 As Integer
        <VBFixedString(4)> Dim densitekiyou As String
        <VBFixedString(24)> Dim densikisyu As String
        <VBFixedString(20)> Dim densisofuto As String
        <VBFixedString(24)> Dim densiitaku As String
        Dim densiflag16, densiflag17, densiflag18 As Integer
        Dim densiflag19, densiflag20, densiflag21, densiflag22, densiflag23 As Integer
        <VBFixedString(6)> Dim densihozon As String

        <VBFixedString(16)> Dim keigen, keikogi As String
        Dim keiflag1, keiflag2, keiflag3, keiflag4, keiflag5, keiflag6, keiflag7, keiflag8, keiflag9, keiflag10, keiflag11, keiflag12, keiflag13, keiflag14, keiflag15, keiflag16, keiflag17, keiflag18, keiflag19, keiflag20, keiflag21 As Integer
        Dim keiuriage As Long

        Dim kabuflag1, kabuflag2 As Integer
        Dim daikin1, daikin2, daikin3, daikin4, daikin5, daikin6, daikin7 As Long
        <VBFixedString(16)> Dim kengyou1, kengyou2, kengyou3 As String
        Dim kenwariai1, kenwariai2, kenwariai3 As Double
        <VBFixedString(24)> Dim tokuisei1, tokuisei2, tokuisei3 As String
        Dim uriwariai1, uriwariai2 As Double
        <VBFixedString(24)> Dim setubi1, setubi2, setubi3, setubi4, setubi5 As String
        <VBFixedString(24)> Dim setubi6, setubi7, setubi8, setubi9, setubi10 As String
        <VBFixedString(12)> Dim kesaihi1, kesaihi2, kesaihi3, kesaihi4, kesaihi5, kesaihi6, kesaihi7, kesaihi8 As String
        <VBFixedString(18)> Dim tyouborui1, tyouborui2, tyouborui3, tyouborui4, tyouborui5, tyouborui6, tyouborui7 As String
        <VBFixedString(18)> Dim tyouborui8, tyouborui9, tyouborui10, tyouborui11, tyouborui12, tyouborui13, tyouborui14 As String

        <VBFixedString(24)> Dim zeisimei, zeijyuusho, zeidenwa As String
        Dim zeiflag1, zeiflag2, zeiflag3, zeiflag4, zeiflag5, zeiflag6, zeiflag7, zeiflag8 As Integer
        <VBFixedString(24)> Dim kumi1, kumi2, kumi3, kumi4 As String
        Dim kumikai, kumihei As Integer
        Dim kumiflag1, kumiflag2 As Integer
        <VBFixedString(2)> Dim kumiyou, kumihi As String
        <VBFixedString(48)> Dim eigyou1, eigyou2, eigyou3 As String
        Dim tukihito1, tukihito2, tukihito3, tukihito4, tukihito5, tukihito6, tukihito7, tukihito8, tukihito9, tukihito10, tukihito11, tukihito12, tukihito13 As Integer
        Dim intaflag1, intaflag2, intaflag3, intaflag4 As Integer
        Dim yakuidouflag1, yakuidouflag2 As Integer
    End Structure
    ''' <summary>
    ''' Performs one file action chosen by a: 0 reads and 1 writes the overview record, 2 and 3 read
    ''' and write the account rows, 4 and 5 read and write the monthly rows and month names, 6
    ''' writes a file of zeros, 9 recomputes two totals in the stored record, and 10 and 11 restore
    ''' and back up all files. Every action uses file number 1 and closes it before returning, so an
    ''' action must not be called while that number is open elsewhere.
    ''' </summary>
    Public Sub gaikyounyusen(ByVal a As Integer, ByVal b As Integer)
        ' a  0:初期データ、入力データの読込み、データの更新
        '    1:新規登録時のデータの書き込み
        '    3:初期データ、入力データのファイル書込み
        On Error Resume Next
        ' DriveRoot and Sname are shared variables and are reset here on every call. Any other
        ' code that reads Sname sees this folder once any action has run.
        DriveRoot = "c:"
        Sname = DriveRoot + "\kosumodum"
        Select Case a
            Case 0
                Dim filnam As String
                filnam = Sname + "\gaidata.dum"
                ' Random mode with the record length taken from the structure. Only record 1 is
                ' used, so the file holds a single overview record.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaikyoudata))

                FileGet(1, gaikyoudata, 1)
                FileClose(1)

            Case 1
                Dim filnam As String
                filnam = Sname + "\gaidata.dum"
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaikyoudata))

                ' Overwrites record 1 with the current in-memory record. Random mode opens the
                ' file for reading and writing, so this also serves the first save of a new
                ' registration.
                FilePut(1, gaikyoudata, 1)
                FileClose(1)

            Case 2
                Dim filnam As String
                filnam = Sname + "\gaikyukamoku.dum"
                ' gaikyukamoku.dum holds both account sets in one file: 168 records of
                ' Len(gaikamoku0) bytes each.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaikamoku0))
                Dim i As Integer
                For i = 1 To 84
                    FileGet(1, gaikamoku0, i)
                    gaikamoku1(i) = gaikamoku0
                    ' Refreshes the display name from kamoku, using the row's stored kamokuno as
                    ' the index. For rows whose code is nonzero, the lookup below replaces the
                    ' whole row afterwards anyway, so this refresh only lasts for zero-code rows
                    ' and rows with no match. An index outside kamoku raises an error that is
                    ' skipped, and the row keeps the name it was read with.
                    gaikamoku1(i).hyoukamomei = kamoku(gaikamoku1(i).kamokuno).hyoukamomei
                Next
                For i = 1 To 84
                    ' The i + 84 offset reads the second set from records 85 to 168, matching the
                    ' layout written in case 3.
                    FileGet(1, gaikamoku0, i + 84)
                    gaikamoku2(i) = gaikamoku0
                    gaikamoku2(i).hyoukamomei = kamoku(gaikamoku2(i).kamokuno).hyoukamomei
                Next
                FileClose(1)

                ' Replaces each row that has a nonzero code with the full kamoku record carrying
                ' that code. Rows with a zero code are left as read from the file.
                For i = 1 To 84
                    If Val(gaikamoku1(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        ' Linear search over kamoku entries 1 to 216, where the first match wins.
                        ' Val reads the master code numerically, so spaces padding a fixed-width
                        ' code do not stop a match. If no entry matches, the row keeps the data
                        ' read from the file.
                        For j = 1 To 216
                            If gaikamoku1(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaikamoku1(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next

                For i = 1 To 84
                    If Val(gaikamoku2(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        ' Same lookup for the second set. The two sets share the master table, so
                        ' a code present in both sets yields identical rows.
                        For j = 1 To 216
                            If gaikamoku2(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaikamoku2(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next

            Case 3
                'ファイルの書き込み
                ' データファイルにおとす
                Dim filnam As String
                filnam = Sname + "\gaikyukamoku.dum"
                ' Writes the layout that case 2 reads back: set one in records 1 to 84, then set
                ' two in records 85 to 168. Only the rows are saved, and case 2 rebuilds their
                ' contents from kamoku on the next read.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaikamoku0))
                Dim i As Integer
                For i = 1 To 84
                    ' Each row is copied into the buffer before FilePut, so the record written has
                    ' the buffer's type and its length matches the one given to FileOpen.
                    gaikamoku0 = gaikamoku1(i)
                    FilePut(1, gaikamoku0, i)
                Next
                For i = 1 To 84
                    gaikamoku0 = gaikamoku2(i)
                    FilePut(1, gaikamoku0, i + 84)
                Next

                FileClose(1)

            Case 4
                Dim filnam As String
                filnam = Sname + "\gaikyutuki.dum"
                ' gaikyutuki.dum holds 48 records: monthly set one in records 1 to 24, set two in
                ' records 25 to 48. Unlike the account rows, these are not refreshed from kamoku
                ' after reading.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaitukibetu0))
                Dim i As Integer
                For i = 1 To 24
                    FileGet(1, gaitukibetu0, i)
                    gaitukibetu1(i) = gaitukibetu0
                Next
                For i = 1 To 24
                    FileGet(1, gaitukibetu0, i + 24)
                    gaitukibetu2(i) = gaitukibetu0
                Next
                FileClose(1)

                ' This reads five month-name records into gaitukimei(1) to gaitukimei(5). Each
                ' record is 12 bytes: the 2-byte length FilePut writes before a String, then up to
                ' 10 bytes of name. Len(dummygaitukimei) is 0, which FileOpen refuses.
                filnam = Sname + "\gaikyumei.dum"
                ' The record length of 12 must match the one used in case 5. Otherwise the names
                ' read back start at the wrong byte offsets.
                FileOpen(1, filnam, OpenMode.Random, , , 12)

                For i = 1 To 5
                    FileGet(1, dummygaitukimei, i)
                    gaitukimei(i) = dummygaitukimei
                Next

                FileClose(1)

            Case 5
                'ファイルの書き込み
                ' データファイルにおとす
                Dim filnam As String
                filnam = Sname + "\gaikyutuki.dum"
                ' Mirror of case 4: the same record numbering and the same 12-byte month-name
                ' records. Data written here reads back in the same positions.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaitukibetu0))
                Dim i As Integer
                For i = 1 To 24
                    gaitukibetu0 = gaitukibetu1(i)
                    FilePut(1, gaitukibetu0, i)
                Next
                For i = 1 To 24
                    gaitukibetu0 = gaitukibetu2(i)
                    FilePut(1, gaitukibetu0, i + 24)
                Next

                FileClose(1)

                filnam = Sname + "\gaikyumei.dum"
                FileOpen(1, filnam, OpenMode.Random, , , 12)

                For i = 1 To 5
                    ' Each name passes through the buffer so every record is written with the
                    ' buffer's declared type.
                    dummygaitukimei = gaitukimei(i)
                    FilePut(1, dummygaitukimei, i)
                Next
                FileClose(1)
            Case 6
                Dim filnam As String
                ' This action builds its path on Fname, not Sname. Fname is read but never
                ' assigned in this module, so it must already hold a folder before actions 6, 10
                ' or 11 run.
                filnam = Fname + "\gaikyutenyu.dum"
                ' Output mode creates the file, or empties an existing one, and writes text, not
                ' fixed records.
                FileOpen(1, filnam, OpenMode.Output)
                Dim s, t As Integer
                Dim d As Long
                ' Writes 8 times 14 = 112 zero values in sequence, giving a zeroed file of that
                ' many entries.
                For s = 0 To 7
                    For t = 1 To 14
                        d = 0
                        Write(1, d)
                    Next
                Next
                FileClose(1)
            Case 7
            Case 8
            Case 9
                Dim filnam As String
                filnam = Sname + "\gaidata.dum"
                ' Read-modify-write of record 1: it is read, two totals are recomputed, and it is
                ' written back in place with the same record length.
                FileOpen(1, filnam, OpenMode.Random, , , Len(gaikyoudata))

                FileGet(1, gaikyoudata, 1)
                ' nyukingaku becomes the sum of toriflag1 to toriflag12. For example, if toriflag2
                ' and toriflag5 are 1 and the rest are 0, it becomes 2.
                gaikyoudata.nyukingaku = gaikyoudata.toriflag1 + gaikyoudata.toriflag2 + gaikyoudata.toriflag3 +
                gaikyoudata.toriflag4 + gaikyoudata.toriflag5 + gaikyoudata.toriflag6 + gaikyoudata.toriflag7 +
                gaikyoudata.toriflag8 + gaikyoudata.toriflag9 + gaikyoudata.toriflag10 + gaikyoudata.toriflag11 + gaikyoudata.toriflag12

                ' yakusuu13 becomes the sum of yakusuu1 to yakusuu12. For example, values of 3, 2
                ' and 1 in the first three fields with the rest 0 give 6.
                gaikyoudata.yakusuu13 = gaikyoudata.yakusuu1 + gaikyoudata.yakusuu2 + gaikyoudata.yakusuu3 +
                gaikyoudata.yakusuu4 + gaikyoudata.yakusuu5 + gaikyoudata.yakusuu6 + gaikyoudata.yakusuu7 +
                gaikyoudata.yakusuu8 + gaikyoudata.yakusuu9 + gaikyoudata.yakusuu10 + gaikyoudata.yakusuu11 + gaikyoudata.yakusuu12
                'gaikyoudata.yakusuu13の計算
                FilePut(1, gaikyoudata, 1)

                FileClose(1)

            Case 10
                '委員会終了後、復帰用
                FileCopy(Fname + "\gaidata.kei", Sname + "\gaidata.dum")
                FileCopy(Fname + "\gaikyukamoku.kei", Sname + "\gaikyukamoku.dum")
                FileCopy(Fname + "\gaikyutuki.kei", Sname + "\gaikyutuki.dum")
                FileCopy(Fname + "\gaikyumei.kei", Sname + "\gaikyumei.dum")
                FileCopy(Fname + "\gaikyutenyu.kei", Sname + "\gaikyutenyu.dum")
            Case 11
                '委員会起動時に初期ファイルのバックアップ処理
                FileCopy(Sname + "\gaidata.dum", Fname + "\gaidata.kei")
                FileCopy(Sname + "\gaikyukamoku.dum", Fname + "\gaikyukamoku.kei")
                FileCopy(Sname + "\gaikyutuki.dum", Fname + "\gaikyutuki.kei")
                FileCopy(Sname + "\gaikyumei.dum", Fname + "\gaikyumei.kei")
                FileCopy(Sname + "\gaikyutenyu.dum", Fname + "\gaikyutenyu.kei")
        End Select

    End Sub

    ''' <summary>
    ''' Fills in-memory state with defaults chosen by a: 0 blanks the overview record, 1 builds both
    ''' account sets, 2 builds both monthly sets. Nothing is written to disk here; callers save the
    ''' results with gaikyounyusen.
    ''' </summary>
    Public Sub gaikyoudatasyoki(ByVal a As Integer)

        Select Case a
            Case 0
                ' Every string is set to spaces of exactly its declared width and every number to
                ' zero. Saving the record then stores blank fields, not leftover values from an
                ' earlier company.
                gaikyoudata.seiriban = 0
                gaikyoudata.yagou = Space(10)
                gaikyoudata.houjinnmei = Space(34)
                gaikyoudata.kaisihi = Space(6)
                gaikyoudata.kimatuhi = Space(6)
                gaikyoudata.yuu1 = Space(3)
                gaikyoudata.yuu2 = Space(4)
                gaikyoudata.tokoro1 = Space(40)
                gaikyoudata.tokoro2 = Space(40)
                gaikyoudata.denwa = Space(12)
                gaikyoudata.homupege = Space(40)
                gaikyoudata.daihyousha = Space(20)
                gaikyoudata.jigyounaiyou1 = Space(16)
                gaikyoudata.jigyounaiyou2 = Space(16)
                gaikyoudata.jigyounaiyou3 = Space(16)
                gaikyoudata.jigyounaiyou4 = Space(16)
                gaikyoudata.sousitensuu = 0
                gaikyoudata.soujyuusho = Space(16)
                gaikyoudata.umisitensuu = 0
                gaikyoudata.umijyuusho = Space(12)
                gaikyoudata.umisuu = 0
                gaikyoudata.kogaisuu = 0
                gaikyoudata.kojyuusho = Space(12)
                gaikyoudata.kowariai = 0.0#
                gaikyoudata.toriflag1 = 0
                gaikyoudata.toriflag2 = 0
                gaikyoudata.toriflag3 = 0
                gaikyoudata.nyuaite = Space(12)
                gaikyoudata.nyusina = Space(12)
                gaikyoudata.nyukingaku = 0
                gaikyoudata.deaite = Space(12)
                gaikyoudata.desina = Space(12)
                gaikyoudata.dekingaku = 0
                gaikyoudata.toriflag4 = 0
                gaikyoudata.toriflag5 = 0
                gaikyoudata.toriflag6 = 0
                gaikyoudata.toriflag7 = 0
                gaikyoudata.toriflag8 = 0
                gaikyoudata.toriflag9 = 0
                gaikyoudata.toriflag10 = 0
                gaikyoudata.toriflag11 = 0
                gaikyoudata.toriflag12 = 0
                gaikyoudata.torihiki = Space(10)
                gaikyoudata.yakumei1 = Space(10)
                gaikyoudata.yakumei2 = Space(10)
                gaikyoudata.yakumei3 = Space(10)
                gaikyoudata.yakumei4 = Space(10)
                gaikyoudata.yakusuu1 = 0
                gaikyoudata.yakusuu2 = 0
                gaikyoudata.yakusuu3 = 0
                gaikyoudata.yakusuu4 = 0
                gaikyoudata.yakusuu5 = 0
                gaikyoudata.yakusuu6 = 0
                gaikyoudata.yakusuu7 = 0
                gaikyoudata.yakusuu8 = 0
                gaikyoudata.yakusuu9 = 0
                gaikyoudata.yakusuu10 = 0
                gaikyoudata.yakusuu11 = 0
                gaikyoudata.yakusuu12 = 0
                gaikyoudata.yakusuu13 = 0
                gaikyoudata.densiflag1 = 0
                gaikyoudata.densiflag2 = 0
                gaikyoudata.densiflag3 = 0
                gaikyoudata.densiflag4 = 0
                gaikyoudata.densiflag5 = 0
                gaikyoudata.densiflag6 = 0
                gaikyoudata.densiflag7 = 0
                gaikyoudata.densiflag8 = 0
                gaikyoudata.densiflag9 = 0
                gaikyoudata.densiflag10 = 0
                gaikyoudata.densiflag11 = 0
                gaikyoudata.densiflag12 = 0
                gaikyoudata.densiflag13 = 0
                gaikyoudata.densiflag14 = 0
                gaikyoudata.densiflag15 = 0
                gaikyoudata.densitekiyou = Space(4)
                gaikyoudata.densikisyu = Space(24)
                gaikyoudata.densisofuto = Space(20)
                gaikyoudata.densiitaku = Space(24)
                gaikyoudata.densiflag16 = 0
                gaikyoudata.densiflag17 = 0
                gaikyoudata.densiflag18 = 0
                gaikyoudata.densiflag19 = 0
                gaikyoudata.densiflag20 = 0
                gaikyoudata.densiflag21 = 0
                gaikyoudata.densiflag22 = 0
                gaikyoudata.densiflag23 = 0
                gaikyoudata.densihozon = Space(6)
                gaikyoudata.keigen = Space(16)
                gaikyoudata.keikogi = Space(16)
                gaikyoudata.keiflag1 = 0
                gaikyoudata.keiflag2 = 0
                gaikyoudata.keiflag3 = 0
                gaikyoudata.keiflag4 = 0
                gaikyoudata.keiflag5 = 0
                gaikyoudata.keiflag6 = 0
                gaikyoudata.keiflag7 = 0
                gaikyoudata.keiflag8 = 0
                gaikyoudata.keiflag9 = 0
                gaikyoudata.keiflag10 = 0
                gaikyoudata.keiflag11 = 0
                gaikyoudata.keiflag12 = 0
                gaikyoudata.keiflag13 = 0
                gaikyoudata.keiflag14 = 0
                gaikyoudata.keiflag15 = 0
                gaikyoudata.keiflag16 = 0
                gaikyoudata.keiflag17 = 0
                gaikyoudata.keiflag18 = 0
                gaikyoudata.keiflag19 = 0
                gaikyoudata.keiflag20 = 0
                gaikyoudata.keiflag21 = 0
                gaikyoudata.keiuriage = 0
                gaikyoudata.kabuflag1 = 0
                gaikyoudata.kabuflag2 = 0
                gaikyoudata.daikin1 = 0
                gaikyoudata.daikin2 = 0
                gaikyoudata.daikin3 = 0
                gaikyoudata.daikin4 = 0
                gaikyoudata.daikin5 = 0
                gaikyoudata.daikin6 = 0
                gaikyoudata.daikin7 = 0
                gaikyoudata.kengyou1 = Space(16)
                gaikyoudata.kengyou2 = Space(16)
                gaikyoudata.kengyou3 = Space(16)
                gaikyoudata.kenwariai1 = 0.0#
                gaikyoudata.kenwariai2 = 0.0#
                gaikyoudata.kenwariai3 = 0.0#
                gaikyoudata.tokuisei1 = Space(24)
                gaikyoudata.tokuisei2 = Space(24)
                gaikyoudata.tokuisei3 = Space(24)
                gaikyoudata.uriwariai1 = 0.0#
                gaikyoudata.uriwariai2 = 0.0#
                gaikyoudata.setubi1 = Space(24)
                gaikyoudata.setubi2 = Space(24)
                gaikyoudata.setubi3 = Space(24)
                gaikyoudata.setubi4 = Space(24)
                gaikyoudata.setubi5 = Space(24)
                gaikyoudata.setubi6 = Space(24)
                gaikyoudata.setubi7 = Space(24)
                gaikyoudata.setubi8 = Space(24)
                gaikyoudata.setubi9 = Space(24)
                gaikyoudata.setubi10 = Space(24)
                gaikyoudata.kesaihi1 = Space(12)
                gaikyoudata.kesaihi2 = Space(12)
                gaikyoudata.kesaihi3 = Space(12)
                gaikyoudata.kesaihi4 = Space(12)
                gaikyoudata.kesaihi5 = Space(12)
                gaikyoudata.kesaihi6 = Space(12)
                gaikyoudata.kesaihi7 = Space(12)
                gaikyoudata.kesaihi8 = Space(12)
                gaikyoudata.tyouborui1 = Space(18)
                gaikyoudata.tyouborui2 = Space(18)
                gaikyoudata.tyouborui3 = Space(18)
                gaikyoudata.tyouborui4 = Space(18)
                gaikyoudata.tyouborui5 = Space(18)
                gaikyoudata.tyouborui6 = Space(18)
                gaikyoudata.tyouborui7 = Space(18)
                gaikyoudata.tyouborui8 = Space(18)
                gaikyoudata.tyouborui9 = Space(18)
                gaikyoudata.tyouborui10 = Space(18)
                gaikyoudata.tyouborui11 = Space(18)
                gaikyoudata.tyouborui12 = Space(18)
                gaikyoudata.tyouborui13 = Space(18)
                gaikyoudata.tyouborui14 = Space(18)
                gaikyoudata.zeisimei = Space(24)
                gaikyoudata.zeijyuusho = Space(24)
                gaikyoudata.zeidenwa = Space(24)
                gaikyoudata.zeiflag1 = 0
                gaikyoudata.zeiflag2 = 0
                gaikyoudata.zeiflag3 = 0
                gaikyoudata.zeiflag4 = 0
                gaikyoudata.zeiflag5 = 0
                gaikyoudata.zeiflag6 = 0
                gaikyoudata.zeiflag7 = 0
                gaikyoudata.zeiflag8 = 0
                gaikyoudata.kumi1 = Space(24)
                gaikyoudata.kumi2 = Space(24)
                gaikyoudata.kumi3 = Space(24)
                gaikyoudata.kumi4 = Space(24)
                gaikyoudata.kumikai = 0
                gaikyoudata.kumihei = 0
                gaikyoudata.kumiflag1 = 0
                gaikyoudata.kumiflag2 = 0
                gaikyoudata.kumiyou = Space(2)
                gaikyoudata.kumihi = Space(2)
                gaikyoudata.eigyou1 = Space(48)
                gaikyoudata.eigyou2 = Space(48)
                gaikyoudata.eigyou3 = Space(48)
                gaikyoudata.tukihito1 = 0
                gaikyoudata.tukihito2 = 0
                gaikyoudata.tukihito3 = 0
                gaikyoudata.tukihito4 = 0
                gaikyoudata.tukihito5 = 0
                gaikyoudata.tukihito6 = 0
                gaikyoudata.tukihito7 = 0
                gaikyoudata.tukihito8 = 0
                gaikyoudata.tukihito9 = 0
                gaikyoudata.tukihito10 = 0
                gaikyoudata.tukihito11 = 0
                gaikyoudata.tukihito12 = 0
                gaikyoudata.tukihito13 = 0
                gaikyoudata.intaflag1 = 0
                gaikyoudata.intaflag2 = 0
                gaikyoudata.intaflag3 = 0
                gaikyoudata.intaflag4 = 0
                gaikyoudata.yakuidouflag1 = 0
                gaikyoudata.yakuidouflag2 = 0

            Case 1
                ' A code of 0 marks a slot the lookup below skips. Only kamokucode is set for such
                ' slots, so their other fields keep whatever the row held before this call.
                gaikamoku1(1).kamokucode = 612
                gaikamoku1(2).kamokucode = 0
                gaikamoku1(3).kamokucode = 0
                gaikamoku1(4).kamokucode = 0
                gaikamoku1(5).kamokucode = 0
                gaikamoku1(6).kamokucode = 0
                gaikamoku1(7).kamokucode = 711
                gaikamoku1(8).kamokucode = 721
                gaikamoku1(9).kamokucode = 771
                gaikamoku1(10).kamokucode = 712
                gaikamoku1(11).kamokucode = 722
                gaikamoku1(12).kamokucode = 0
                gaikamoku1(13).kamokucode = 731
                gaikamoku1(14).kamokucode = 0
                gaikamoku1(15).kamokucode = 0
                gaikamoku1(16).kamokucode = 741
                gaikamoku1(17).kamokucode = 0
                gaikamoku1(18).kamokucode = 0
                gaikamoku1(19).kamokucode = 719
                gaikamoku1(20).kamokucode = 729
                gaikamoku1(21).kamokucode = 772
                gaikamoku1(22).kamokucode = 745
                gaikamoku1(23).kamokucode = 0
                gaikamoku1(24).kamokucode = 0
                gaikamoku1(25).kamokucode = 746
                gaikamoku1(26).kamokucode = 0
                gaikamoku1(27).kamokucode = 0
                gaikamoku1(28).kamokucode = 831
                gaikamoku1(29).kamokucode = 0
                gaikamoku1(30).kamokucode = 0
                gaikamoku1(31).kamokucode = 832
                gaikamoku1(32).kamokucode = 0
                gaikamoku1(33).kamokucode = 0
                gaikamoku1(34).kamokucode = 844
                gaikamoku1(35).kamokucode = 0
                gaikamoku1(36).kamokucode = 0
                gaikamoku1(37).kamokucode = 845
                gaikamoku1(38).kamokucode = 0
                gaikamoku1(39).kamokucode = 0
                gaikamoku1(40).kamokucode = 846
                gaikamoku1(41).kamokucode = 0
                gaikamoku1(42).kamokucode = 0
                gaikamoku1(43).kamokucode = 0
                gaikamoku1(44).kamokucode = 0
                gaikamoku1(45).kamokucode = 0
                gaikamoku1(46).kamokucode = 111
                gaikamoku1(47).kamokucode = 0
                gaikamoku1(48).kamokucode = 0
                gaikamoku1(49).kamokucode = 151
                gaikamoku1(50).kamokucode = 0
                gaikamoku1(51).kamokucode = 0
                gaikamoku1(52).kamokucode = 152
                gaikamoku1(53).kamokucode = 0
                gaikamoku1(54).kamokucode = 0
                gaikamoku1(55).kamokucode = 171
                gaikamoku1(56).kamokucode = 0
                gaikamoku1(57).kamokucode = 0
                gaikamoku1(58).kamokucode = 176
                gaikamoku1(59).kamokucode = 0
                gaikamoku1(60).kamokucode = 0
                gaikamoku1(61).kamokucode = 211
                gaikamoku1(62).kamokucode = 0
                gaikamoku1(63).kamokucode = 0
                gaikamoku1(64).kamokucode = 214
                gaikamoku1(65).kamokucode = 0
                gaikamoku1(66).kamokucode = 0
                gaikamoku1(67).kamokucode = 215
                gaikamoku1(68).kamokucode = 0
                gaikamoku1(69).kamokucode = 0
                gaikamoku1(70).kamokucode = 221
                gaikamoku1(71).kamokucode = 0
                gaikamoku1(72).kamokucode = 0
                gaikamoku1(73).kamokucode = 311
                gaikamoku1(74).kamokucode = 0
                gaikamoku1(75).kamokucode = 0
                gaikamoku1(76).kamokucode = 312
                gaikamoku1(77).kamokucode = 0
                gaikamoku1(78).kamokucode = 0
                gaikamoku1(79).kamokucode = 364
                gaikamoku1(80).kamokucode = 0
                gaikamoku1(81).kamokucode = 0
                gaikamoku1(82).kamokucode = 361
                gaikamoku1(83).kamokucode = 313
                gaikamoku1(84).kamokucode = 0
                ' Each nonzero code is replaced by the first kamoku record with that code. For
                ' example, slot 7 holds 711 and becomes a full copy of the master record whose
                ' code reads 711. A code with no master entry leaves only the code set.
                For i As Integer = 1 To 84
                    If Val(gaikamoku1(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        For j = 1 To 216
                            If gaikamoku1(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaikamoku1(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next

                ' The second set matches the first except at slots 1, 10, 11, 13, 31, 46 and 55.
                ' For example, slot 1 is 618 here and 612 in set one, and slot 46 is 142 here and
                ' 111 in set one.
                gaikamoku2(1).kamokucode = 618
                gaikamoku2(2).kamokucode = 0
                gaikamoku2(3).kamokucode = 0
                gaikamoku2(4).kamokucode = 0
                gaikamoku2(5).kamokucode = 0
                gaikamoku2(6).kamokucode = 0
                gaikamoku2(7).kamokucode = 711
                gaikamoku2(8).kamokucode = 721
                gaikamoku2(9).kamokucode = 771
                gaikamoku2(10).kamokucode = 718
                gaikamoku2(11).kamokucode = 728
                gaikamoku2(12).kamokucode = 0
                gaikamoku2(13).kamokucode = 734
                gaikamoku2(14).kamokucode = 0
                gaikamoku2(15).kamokucode = 0
                gaikamoku2(16).kamokucode = 741
                gaikamoku2(17).kamokucode = 0
                gaikamoku2(18).kamokucode = 0
                gaikamoku2(19).kamokucode = 719
                gaikamoku2(20).kamokucode = 729
                gaikamoku2(21).kamokucode = 772
                gaikamoku2(22).kamokucode = 745
                gaikamoku2(23).kamokucode = 0
                gaikamoku2(24).kamokucode = 0
                gaikamoku2(25).kamokucode = 746
                gaikamoku2(26).kamokucode = 0
                gaikamoku2(27).kamokucode = 0
                gaikamoku2(28).kamokucode = 831
                gaikamoku2(29).kamokucode = 0
                gaikamoku2(30).kamokucode = 0
                gaikamoku2(31).kamokucode = 834
                gaikamoku2(32).kamokucode = 0
                gaikamoku2(33).kamokucode = 0
                gaikamoku2(34).kamokucode = 844
                gaikamoku2(35).kamokucode = 0
                gaikamoku2(36).kamokucode = 0
                gaikamoku2(37).kamokucode = 845
                gaikamoku2(38).kamokucode = 0
                gaikamoku2(39).kamokucode = 0
                gaikamoku2(40).kamokucode = 846
                gaikamoku2(41).kamokucode = 0
                gaikamoku2(42).kamokucode = 0
                gaikamoku2(43).kamokucode = 0
                gaikamoku2(44).kamokucode = 0
                gaikamoku2(45).kamokucode = 0
                gaikamoku2(46).kamokucode = 142
                gaikamoku2(47).kamokucode = 0
                gaikamoku2(48).kamokucode = 0
                gaikamoku2(49).kamokucode = 151
                gaikamoku2(50).kamokucode = 0
                gaikamoku2(51).kamokucode = 0
                gaikamoku2(52).kamokucode = 152
                gaikamoku2(53).kamokucode = 0
                gaikamoku2(54).kamokucode = 0
                gaikamoku2(55).kamokucode = 175
                gaikamoku2(56).kamokucode = 0
                gaikamoku2(57).kamokucode = 0
                gaikamoku2(58).kamokucode = 176
                gaikamoku2(59).kamokucode = 0
                gaikamoku2(60).kamokucode = 0
                gaikamoku2(61).kamokucode = 211
                gaikamoku2(62).kamokucode = 0
                gaikamoku2(63).kamokucode = 0
                gaikamoku2(64).kamokucode = 214
                gaikamoku2(65).kamokucode = 0
                gaikamoku2(66).kamokucode = 0
                gaikamoku2(67).kamokucode = 215
                gaikamoku2(68).kamokucode = 0
                gaikamoku2(69).kamokucode = 0
                gaikamoku2(70).kamokucode = 221
                gaikamoku2(71).kamokucode = 0
                gaikamoku2(72).kamokucode = 0
                gaikamoku2(73).kamokucode = 311
                gaikamoku2(74).kamokucode = 0
                gaikamoku2(75).kamokucode = 0
                gaikamoku2(76).kamokucode = 312
                gaikamoku2(77).kamokucode = 0
                gaikamoku2(78).kamokucode = 0
                gaikamoku2(79).kamokucode = 364
                gaikamoku2(80).kamokucode = 0
                gaikamoku2(81).kamokucode = 0
                gaikamoku2(82).kamokucode = 361
                gaikamoku2(83).kamokucode = 313
                gaikamoku2(84).kamokucode = 0

                ' Same lookup as for set one. It runs after all 84 codes are assigned, so each
                ' slot is resolved against the master table as it stands at this moment.
                For i As Integer = 1 To 84
                    If Val(gaikamoku2(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        For j = 1 To 216
                            If gaikamoku2(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaikamoku2(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next

            Case 2
                ' Only slots 1, 7, 8, 13, 14, 16 and 17 get nonzero codes. The other 17 slots are
                ' skipped by the lookup.
                gaitukibetu1(1).kamokucode = 612
                gaitukibetu1(2).kamokucode = 0
                gaitukibetu1(3).kamokucode = 0
                gaitukibetu1(4).kamokucode = 0
                gaitukibetu1(5).kamokucode = 0
                gaitukibetu1(6).kamokucode = 0
                gaitukibetu1(7).kamokucode = 712
                gaitukibetu1(8).kamokucode = 722
                gaitukibetu1(9).kamokucode = 0
                gaitukibetu1(10).kamokucode = 0
                gaitukibetu1(11).kamokucode = 0
                gaitukibetu1(12).kamokucode = 0
                gaitukibetu1(13).kamokucode = 841
                gaitukibetu1(14).kamokucode = 741
                gaitukibetu1(15).kamokucode = 0
                gaitukibetu1(16).kamokucode = 831
                gaitukibetu1(17).kamokucode = 731
                gaitukibetu1(18).kamokucode = 0
                gaitukibetu1(19).kamokucode = 0
                gaitukibetu1(20).kamokucode = 0
                gaitukibetu1(21).kamokucode = 0
                gaitukibetu1(22).kamokucode = 0
                gaitukibetu1(23).kamokucode = 0
                gaitukibetu1(24).kamokucode = 0
                ' Uses the same first-match search over kamoku 1 to 216 as the account rows. For
                ' example, slot 13 holding 841 becomes a copy of the master record with code 841.
                For i As Integer = 1 To 24
                    If Val(gaitukibetu1(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        For j = 1 To 216
                            If gaitukibetu1(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaitukibetu1(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next

                ' Differs from monthly set one at slots 1, 7, 8, 16 and 17. For example, slot 7 is
                ' 713 here and 712 in set one, while slots 13 and 14 are shared.
                gaitukibetu2(1).kamokucode = 618
                gaitukibetu2(2).kamokucode = 0
                gaitukibetu2(3).kamokucode = 0
                gaitukibetu2(4).kamokucode = 0
                gaitukibetu2(5).kamokucode = 0
                gaitukibetu2(6).kamokucode = 0
                gaitukibetu2(7).kamokucode = 713
                gaitukibetu2(8).kamokucode = 723
                gaitukibetu2(9).kamokucode = 0
                gaitukibetu2(10).kamokucode = 0
                gaitukibetu2(11).kamokucode = 0
                gaitukibetu2(12).kamokucode = 0
                gaitukibetu2(13).kamokucode = 841
                gaitukibetu2(14).kamokucode = 741
                gaitukibetu2(15).kamokucode = 0
                gaitukibetu2(16).kamokucode = 834
                gaitukibetu2(17).kamokucode = 734
                gaitukibetu2(18).kamokucode = 0
                gaitukibetu2(19).kamokucode = 0
                gaitukibetu2(20).kamokucode = 0
                gaitukibetu2(21).kamokucode = 0
                gaitukibetu2(22).kamokucode = 0
                gaitukibetu2(23).kamokucode = 0
                gaitukibetu2(24).kamokucode = 0
                ' Resolves set two after all its codes are assigned, in the same way as set one.
                For i As Integer = 1 To 24
                    If Val(gaitukibetu2(i).kamokucode) <> 0 Then
                        Dim j As Integer
                        For j = 1 To 216
                            If gaitukibetu2(i).kamokucode = Val(kamoku(j).kamokucode) Then
                                gaitukibetu2(i) = kamoku(j)
                                Exit For
                            End If
                        Next
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Start-up check that chooses between building fresh files and restoring working files from
    ''' backups. The existence of gaidata.kei in Fname is the only test, so the other four backups
    ''' are assumed to exist whenever this one does.
    ''' </summary>
    Public Sub gaifdkakunin()
        Dim filnam, pass As String

        pass = Fname + "\gaidata.kei"
        ' Dir returns an empty string when no normal file matches the path, which here means no
        ' backup set exists yet.
        filnam = Dir(pass, FileAttribute.Normal)
        If filnam = "" Then
            ' Fresh start. All three default groups are built in memory before anything is saved,
            ' because the saves that follow write whatever the module variables hold.
            gaikyoudatasyoki(0)

            gaikyoudatasyoki(1)
            gaikyoudatasyoki(2)

            ' Saves the overview record, both account sets, and the monthly rows with month names,
            ' in that order. The month names are not set by gaikyoudatasyoki, so action 5 writes
            ' whatever gaitukimei holds at this point.
            gaikyounyusen(1, 0)
            gaikyounyusen(3, 0)
            gaikyounyusen(5, 0)

            ' Backs up only after the saves, so the new .kei files copy the defaults just written
            ' and not an older state.
            gaikyounyusen(11, 0)

        Else
            ' Backups exist, so the working .dum files are overwritten from them. Nothing is
            ' loaded into memory here; the read actions 0, 2 and 4 must still be called to fill
            ' the module variables.
            gaikyounyusen(10, 0)
            'ファイルからの読込み
        End If

    End Sub


End Module
