''' <summary>
''' Holds the program's shared state as public module fields: company settings, TGsiwake entries, a
''' 216-slot account table, hojo, counterpart, tekiyou and tax-category records, balance grids,
''' settlement data, and counters and text used for screens and printing. The fixed-width text
''' fields (VBFixedString) keep constant record sizes when written or read with the VB file
''' functions such as FilePut and FileGet. drvkakunin resolves the data-location value and the
''' install folder. datashoki and shokikamoku reset a chosen buffer or load the default account
''' table before other code fills it. kakudai rescales every control below a container, hasuusyori
''' rounds an amount by a selected mode, and gennentukihi turns a six-digit date string into
''' era-style text. Every member is Public, so any part of the project can read or overwrite it, and
''' callers must reset a buffer before reusing it.
''' </summary>
Module DataTeigi
    '******************************************************************
    '*PROGRAM_ID　 : datateigi　
    '*FUNCTION　　 : DM定義　
    '*CALL　　　　 : なし　
    '*PARAMETER　　: なし　
    '*　　　　　　　　　　
    '*　　　　　　　　　　
    '*CREATED DATE : 2010/07/20
    '******************************************************************
    '*カレントドライブ名

    Public DriveRoot As String
    Public Bakkudrv As String
    ''' <summary>
    ''' Filled by drvkakunin from the first field of the settings text file when that file exists;
    ''' otherwise it keeps whatever value it had before.
    ''' </summary>
    Public Fname As String
    ''' <summary>
    ''' Set by drvkakunin to a folder path that already ends in a backslash, so a file name can be
    ''' appended directly.
    ''' </summary>
    Public Dname As String
    Public Sname As String
    Public menusenno As Integer
    Public nen As Integer
    Public tuki As Integer
    Public dummytuki As Integer
    Public suitoutuki As Integer
    Public tukimax As Integer
    Public indexnum As Integer
    Public denhyoujiflag As Integer
    Public datamax As Integer

    ''' <summary>
    ''' Each fixed-width text field has a declared length, and datashoki case 0 fills each one with
    ''' exactly that many spaces. The integer and date fields are reset to 0 and to blanks.
    ''' </summary>
    Structure TGkaisha
        <VBFixedString(2)> Public kfile As String
        Public kcode As Integer
        <VBFixedString(34)> Public shogo As String
        <VBFixedString(3)> Public yuu1 As String
        <VBFixedString(4)> Public yuu2 As String
        <VBFixedString(40)> Public tokoro1 As String
        <VBFixedString(40)> Public tokoro2 As String
        <VBFixedString(20)> Public daihyousha As String
        <VBFixedString(20)> Public torisimari2 As String
        <VBFixedString(20)> Public torisimari3 As String
        <VBFixedString(20)> Public torisimari4 As String
        <VBFixedString(20)> Public torisimari5 As String
        <VBFixedString(20)> Public torisimari6 As String
        <VBFixedString(20)> Public torisimari7 As String
        <VBFixedString(20)> Public kansayaku1 As String
        <VBFixedString(20)> Public kansayaku2 As String
        <VBFixedString(20)> Public kansayaku3 As String
        Public maxdensiwake As Integer
        Public maxsuisiwake As Integer
        Public maxhojo As Integer
        Public maxaitesaki As Integer
        Public DescriptionCount As Integer
        Public dummydata1 As Integer
        Public dummydata2 As Integer
        Public dummydata3 As Integer
        Public kaisiseireki As Integer
        Public kimatuseireki As Integer
        <VBFixedString(6)> Public kaisihi As String
        <VBFixedString(6)> Public kimatuhi As String
        Public kisuu As Integer
        <VBFixedString(1)> Public gyousyu As String
    End Structure
    ''' <summary>
    ''' Single shared company record. datashoki(0) blanks it.
    ''' </summary>
    Public kaidata As TGkaisha

    ''' <summary>
    ''' Holds a kari side and a kasi side with the same set of fields (code, code number, shouhi
    ''' number and name, name, hojo pair and name, Long amount), followed by the aitesaki and
    ''' tekiyou numbers and text. datashoki(1) resets the shared siwake field by field.
    ''' </summary>
    Structure TGsiwake
        Public flag As Integer
        Public denno As Integer
        Public denshurui As Integer
        Public densort As Integer
        Public denbangou As Integer
        Public nen As Integer
        Public tuki As Integer
        Public hi As Integer
        Public karicode As Integer
        Public karicodeno As Integer
        Public karishouhino As Integer
        <VBFixedString(20)> Public karishouhimei As String
        <VBFixedString(20)> Public karimei As String
        Public karihojo As Integer
        Public karihojono As Integer
        <VBFixedString(24)> Public karihojomei As String
        Public karikingaku As Long

        Public kasicode As Integer
        Public kasicodeno As Integer
        Public kasishouhino As Integer
        <VBFixedString(20)> Public kasishouhimei As String
        <VBFixedString(20)> Public kasimei As String
        Public kasihojo As Integer
        Public kasihojono As Integer
        <VBFixedString(24)> Public kasihojomei As String
        Public kasikingaku As Long
        Public aitesakino As Integer
        <VBFixedString(24)> Public aitesaki As String
        Public tekiyouno As Integer
        <VBFixedString(32)> Public tekiyou As String
        <VBFixedString(7)> Public dummydata1 As String
        Public denban As Integer
        Public prnshu As Integer
        Public dummykin As Long
        <VBFixedString(24)> Public dummymoji1 As String
        <VBFixedString(24)> Public dummymoji2 As String
    End Structure
    Public siwake As TGsiwake
    ''' <summary>
    ''' A declared bound of 6 gives seven elements, indices 0 through 6. densortnum below has the
    ''' same bounds, so the two can be walked with one index.
    ''' </summary>
    Public hyousiwake(6) As TGsiwake
    Public densortnum(6) As Integer

    ''' <summary>
    ''' Used in this module only as the element type of dummyhyouji(15), which has sixteen elements,
    ''' 0 to 15.
    ''' </summary>
    Structure TGitiranhyouji
        <VBFixedString(16)> Public mei As String
        Public iro As Integer
    End Structure

    Structure TGcashkoumoku
        <VBFixedString(32)> Public mei As String
        Public kingaku As Long
    End Structure
    ''' <summary>
    ''' Bound 45 gives 46 name/amount pairs, indices 0 to 45.
    ''' </summary>
    Public cashkoumoku(45) As TGcashkoumoku

    ''' <summary>
    ''' Element type of the kamoku, hyoucakamo, cakamoku and hyoukamoku tables and of the single
    ''' working records below. shokikamoku fills kamokumei and derives hyoukamomei from its first
    ''' five characters.
    ''' </summary>
    Structure AccountRecord
        Public kakunin As Integer
        Public kamokuno As Integer
        Public kamokucode As Integer
        <VBFixedString(10)> Public hyoukamomei As String
        <VBFixedString(30)> Public kamokumei As String
        Public hojoflag As Integer
        Public hojono As Integer
        Public hojo As Integer
        <VBFixedString(24)> Public hojomei As String
        <VBFixedString(6)> Public hyouhomei As String
        Public shouhino As Integer
        <VBFixedString(20)> Public shouhimei As String
        Public denhyouno As Integer
    End Structure
    ''' <summary>
    ''' Entries live at indices 1 to 216. shokikamoku loops only over 1 to 216, so index 0 is never
    ''' filled here. hyoucakamo, cakamoku and hyoukamoku share the same bounds.
    ''' </summary>
    Public kamoku(216) As AccountRecord
    Public hyoucakamo(216) As AccountRecord
    Public cakamoku(216) As AccountRecord
    Public toukamoku As AccountRecord
    Public senkamoku As AccountRecord
    Public senkarikamoku As AccountRecord
    Public senkasikamoku As AccountRecord
    Public suikamoku As AccountRecord
    ''' <summary>
    ''' This uses AccountBalanceRecord before its declaration further down, which VB allows inside a
    ''' module.
    ''' </summary>
    Public toukamokuzan As AccountBalanceRecord
    Public zenkamokuzan As AccountBalanceRecord
    Public kamokuhenno As Integer
    ''' <summary>
    ''' The first index runs 0 to 13 and the second 0 to 216, matching kamoku numbering. datashoki
    ''' case 6 clears the second index 1 to 216 for a single first index.
    ''' </summary>
    Public kamokuzan(13, 216) As AccountBalanceRecord
    Public hyoukamoku(216) As AccountRecord
    ''' <summary>
    ''' Same field layout as TGhojozan: two Long running totals, karitukikei and kasitukikei, beside
    ''' the Long kingaku. datashoki case 10 zeroes the shared dummykamokuzan.
    ''' </summary>
    Structure AccountBalanceRecord
        Public kakunin As Integer
        Public kamokuno As Integer
        Public hojono As Integer
        Public karitukikei As Long
        Public kasitukikei As Long
        Public kingaku As Long
    End Structure

    ''' <summary>
    ''' kisyukingaku and kimatukingaku are separate Long fields, so an opening and a closing amount
    ''' are stored rather than derived from the two running totals.
    ''' </summary>
    Structure TGcashkamokudata
        Public kakunin As Integer
        Public kamokuno As Integer
        Public kisyukingaku As Long
        Public karitukikei As Long
        Public kasitukikei As Long
        Public kimatukingaku As Long
    End Structure
    Public cashkamokudata(216) As TGcashkamokudata

    Structure TGcashkamokuhen
        Public kakunin As Integer
        Public kamokuno As Integer
        Public senkamokuno As Integer
    End Structure
    ''' <summary>
    ''' Same 0 to 216 bounds as kamoku, so a kamoku index can address this table directly.
    ''' </summary>
    Public cashkamokuhen(216) As TGcashkamokuhen
    Public dummycashkamokuhen As TGcashkamokuhen

    ''' <summary>
    ''' datashoki(2) resets AuxiliaryBuffer, including the one-character senkana and the
    ''' six-character hyouhomei.
    ''' </summary>
    Structure TGhojo
        Public kakunin As Integer
        Public sortno As Integer
        Public hojono As Integer
        Public hojo As Integer
        Public kamokuno As Integer
        Public kamokucode As Integer
        <VBFixedString(1)> Public senkana As String
        <VBFixedString(24)> Public mei As String
        <VBFixedString(6)> Public hyouhomei As String
    End Structure
    ''' <summary>
    ''' Bound 50 gives 51 elements. The reset loops in datashoki use only indices 1 to 50.
    ''' </summary>
    Public hojo(50) As TGhojo
    Public hyouhojo(50) As TGhojo
    Public AuxiliaryBuffer As TGhojo
    Public henhojo As TGhojo
    Public senkarihojo As TGhojo
    Public senkasihojo As TGhojo

    Structure TGhojozan
        Public kakunin As Integer
        Public kamokuno As Integer
        Public hojono As Integer
        Public karitukikei As Long
        Public kasitukikei As Long
        Public kingaku As Long
    End Structure
    ''' <summary>
    ''' Same shape as kamokuzan, with the second index limited to 0 to 50 to match hojo. datashoki
    ''' case 7 clears indices 1 to 50 of one first index.
    ''' </summary>
    Public hojozan(13, 50) As TGhojozan
    Public dummykarihojono(6) As Integer
    Public dummykasihojono(6) As Integer
    Public dummykamokuzan As AccountBalanceRecord
    Public maekamokuzan As AccountBalanceRecord
    Public hojorenban As Integer
    Public dummyhojozan As TGhojozan
    Public maehojozan As TGhojozan
    Public shouhimei As String
    Public shouhibangou As Integer
    Public maezandata As Long
    Public karitoutal As Long
    Public kasitoutal As Long
    Public toutalsagaku As Long

    ''' <summary>
    ''' Shares TGhojo's leading fields but has no hyouhomei. datashoki(3) resets dummyaitesaki but
    ''' leaves its sortno and aitesaki fields as they were.
    ''' </summary>
    Structure TGaitesaki
        Public kakunin As Integer
        Public sortno As Integer
        Public aitesakino As Integer
        Public aitesaki As Integer
        Public kamokuno As Integer
        Public kamokucode As Integer
        <VBFixedString(1)> Public senkana As String
        <VBFixedString(24)> Public mei As String
    End Structure

    ''' <summary>
    ''' mei is 32 characters wide, the same width as TGsiwake.tekiyou. datashoki(4) resets
    ''' DescriptionBuffer but leaves sortno and tekiyou unchanged.
    ''' </summary>
    Structure DescriptionRecord
        Public kakunin As Integer
        Public sortno As Integer
        Public DescriptionNumber As Integer
        Public tekiyou As Integer
        Public kamokuno As Integer
        Public kamokucode As Integer
        <VBFixedString(1)> Public senkana As String
        <VBFixedString(32)> Public mei As String
    End Structure

    Public DescriptionBuffer As DescriptionRecord
    Public dummyaitesaki As TGaitesaki
    Public dummykamoku As AccountRecord
    ''' <summary>
    ''' TGcsvkamoku holds only variable-length strings, so unlike the other records it has no fixed
    ''' field widths.
    ''' </summary>
    Public dummycsvkamoku As TGcsvkamoku
    Public dummyhojono(6) As Integer
    Public dummyhyouji(15) As TGitiranhyouji
    Public kamokuhenmae As Integer
    Public zanhyouno As Integer
    Public prndatano As Integer
    Public prngyou As Integer
    Public wakuprngyou As Integer
    Public pageno As Integer
    Public MaxPageno As Integer
    Public phi As String
    Public pcode As String
    Public pkamokumei As String
    Public pkari As String
    Public pkasi As String
    Public paitesaki As String
    Public ptekiyou As String
    Public insatuban As Integer
    Public hojoprnnokoriflag As Integer
    Public hojoprnkamokuno As Integer
    Public hojoprnhojono As Integer
    Public hyoujiflag As Integer
    Public kamokuflag As Integer
    Public genzaidatano As Integer
    Public kamokuno As Integer
    Public hyoukamokuno As Integer
    Public hojono As Integer
    Public hojoflag As Integer
    Public aitesakino As Integer
    Public tekiyouno As Integer
    Public shouhino As Integer
    ''' <summary>
    ''' Declared before its structure, which VB permits. Bound 35 gives 36 entries, 0 to 35.
    ''' </summary>
    Public shouhizeikubun(35) As TGshouhizeikubundata
    ''' <summary>
    ''' datashoki(12) resets all five fields of TaxCategoryBuffer, with shouhimei set to 20 spaces
    ''' and hyoumei set to 8 spaces.
    ''' </summary>
    Structure TGshouhizeikubundata
        Public kakunin As Integer
        Public sortno As Integer
        Public shouhino As Integer
        <VBFixedString(20)> Public shouhimei As String
        <VBFixedString(8)> Public hyoumei As String
    End Structure
    Public TaxCategoryBuffer As TGshouhizeikubundata
    Public kamokumax As Integer
    Public hojomax As Integer
    Public aitesakimax As Integer
    Public tekiyoumax As Integer
    Public keykakuninflag As Integer
    Public hanteiflag As Integer
    Public flag As Integer
    Public taisyakuflag As Integer
    Public kouflag As Integer
    Public betucashflag As Integer
    Public maeheight As Integer
    Public maewidth As Integer
    Public goheight As Integer
    Public gowidth As Integer
    Public ansyoukakunin As Integer
    Public databasho As String
    Public menusentaku As TGsentaku
    ''' <summary>
    ''' kyupass and verno carry no VBFixedString attribute, so they have no fixed width, unlike most
    ''' record text in this module.
    ''' </summary>
    Structure TGsentaku
        Public passkakunin As Integer
        Public kyupass As String
        Public tansentaku As Integer
        Public menubangou As Integer
        Public henbangou As Integer
        Public verno As String
    End Structure
    Public ArchiveFolder As String
    Public kata As Integer
    Public genflag As Integer
    Public shouhyouiti As Integer
    Public shoprnflag As Integer
    ''' <summary>
    ''' Text and amount fields come in matching numbered sets: eight tyuukkikoumoku names with eight
    ''' tyuukkikingaku Long amounts, and twelve shobunkoumoku names with twelve shobunkingaku
    ''' amounts. No method in this module resets this structure.
    ''' </summary>
    Structure TGkesandata
        Public kakunin As Integer
        <VBFixedString(6)> Public sybunhi As String
        <VBFixedString(6)> Public kansahi As String
        Public kansayakukubun As Integer
        Public genyokinkubun As Integer
        Public riekisyobunmei As Integer
        Public sonekihyoukubun As Integer
        Public sonekitanakubun As Integer
        Public genkahyoukubun As Integer
        Public genkatanakubun As Integer
        <VBFixedString(24)> Public tyuukkikoumoku1 As String
        <VBFixedString(24)> Public tyuukkikoumoku2 As String
        <VBFixedString(24)> Public tyuukkikoumoku3 As String
        <VBFixedString(24)> Public tyuukkikoumoku4 As String
        <VBFixedString(24)> Public tyuukkikoumoku5 As String
        <VBFixedString(24)> Public tyuukkikoumoku6 As String
        <VBFixedString(24)> Public tyuukkikoumoku7 As String
        <VBFixedString(24)> Public tyuukkikoumoku8 As String
        Public tyuukkikingaku1 As Long
        Public tyuukkikingaku2 As Long
        Public tyuukkikingaku3 As Long
        Public tyuukkikingaku4 As Long
        Public tyuukkikingaku5 As Long
        Public tyuukkikingaku6 As Long
        Public tyuukkikingaku7 As Long
        Public tyuukkikingaku8 As Long
        <VBFixedString(24)> Public shobunkoumoku1 As String
        <VBFixedString(24)> Public shobunkoumoku2 As String
        <VBFixedString(24)> Public shobunkoumoku3 As String
        <VBFixedString(24)> Public shobunkoumoku4 As String
        <VBFixedString(24)> Public shobunkoumoku5 As String
        <VBFixedString(24)> Public shobunkoumoku6 As String
        <VBFixedString(24)> Public shobunkoumoku7 As String
        <VBFixedString(24)> Public shobunkoumoku8 As String
        <VBFixedString(24)> Public shobunkoumoku9 As String
        <VBFixedString(24)> Public shobunkoumoku10 As String
        <VBFixedString(24)> Public shobunkoumoku11 As String
        <VBFixedString(24)> Public shobunkoumoku12 As String
        Public shobunkingaku1 As Long
        Public shobunkingaku2 As Long
        Public shobunkingaku3 As Long
        Public shobunkingaku4 As Long
        Public shobunkingaku5 As Long
        Public shobunkingaku6 As Long
        Public shobunkingaku7 As Long
        Public shobunkingaku8 As Long
        Public shobunkingaku9 As Long
        Public shobunkingaku10 As Long
        Public shobunkingaku11 As Long
        Public shobunkingaku12 As Long
        <VBFixedString(20)> Public zeimushomei As String
        <VBFixedString(40)> Public kaikeijimusyomei As String
        <VBFixedString(8)> Public kaikeijimushodenwa As String
        <VBFixedString(40)> Public kaikeijimushojuusho As String
        <VBFixedString(20)> Public zeirisimei As String
        <VBFixedString(6)> Public ininhi As String
        Public ininkubun As Integer
    End Structure
    Public kesandata As TGkesandata

    ''' <summary>
    ''' Every text field here is a variable-length String. csvkamoku uses the same 0 to 216 bounds
    ''' as kamoku, so entries can line up index for index.
    ''' </summary>
    Structure TGcsvkamoku
        Public kakunin As Integer
        Public kamokumei As String
        Public gyou As String
        Public kaisou As String
        Public code As String
        Public dummy As Integer
    End Structure
    Public csvkamoku(216) As TGcsvkamoku
    ''' <summary>
    ''' This is the only field in the module given an explicit initializer; it starts at 1 rather
    ''' than the default 0.
    ''' </summary>
    Public csvsentakuno As Integer = 1

    ''' <summary>
    ''' Sets DriveRoot, reads Fname from the settings text file when it exists, and picks Dname, the
    ''' install folder, based on which Program Files directory is present. Fname is left untouched
    ''' when the file is absent.
    ''' </summary>
    Public Sub drvkakunin()
        Dim FNn As Integer
        Dim str As String
        ' FreeFile returns the next unused file number. It is taken before the existence check,
        ' but the file is opened and closed only when the file exists.
        FNn = FreeFile()
        DriveRoot = "c:"
        ' The settings path is built from DriveRoot, so changing DriveRoot above moves where the
        ' file is looked for.
        str = DriveRoot & "\" & "Ginkeiri\kedatabasho.txt"
        If System.IO.File.Exists(IO.Path.GetFullPath(str)) = True Then
            FileOpen(FNn, str, OpenMode.Input)
            ' Input reads a single comma- or line-delimited field, so only the first value in the
            ' file reaches Fname; anything after it is ignored.
            Input(FNn, Fname)
            FileClose(FNn)
        End If
        ' The plain Program Files path is the default. The check below replaces it when a Program
        ' Files (x86) directory exists, as it does on 64-bit Windows.
        Dname = "C:\Program Files\銀河シリーズ\かんたん経理\"
        If System.IO.Directory.Exists("C:\Program Files (x86)") Then
            Dname = "C:\Program Files (x86)\銀河シリーズ\かんたん経理\"
        End If

    End Sub

    ''' <summary>
    ''' Recursively rescales size, position and font of every control under hparent, treating
    ''' xwidth/xheight as the old size and ywidth/yheight as the new one. hparent itself is not
    ''' resized. textsize is added only to fonts of CsmCtl.textex controls.
    ''' </summary>
    Public Sub kakudai(ByVal hparent As System.Windows.Forms.Control, ByVal xwidth As Integer, ByVal xheight As Integer, ByVal ywidth As Integer, ByVal yheight As Integer, Optional ByVal textsize As Single = 0)
        Dim k As System.Windows.Forms.Control
        Dim kht As Single
        For Each k In hparent.Controls
            ' Children are rescaled before their container. Left and Top are relative to the
            ' direct parent, so each level scaled by the same factor keeps the nested layout
            ' proportional.
            If k.HasChildren = True Then
                kakudai(k, xwidth, xheight, ywidth, yheight, textsize)
            End If
            ' kht is reused for each dimension and holds the old value before it is overwritten.
            kht = k.Width
            ' Both sides are new/old ratios, and picking the smaller one keeps proportions. For
            ' example, 800x600 to 1200x750 gives ratios 1.5 and 1.25, so factor 1.25 applies, and
            ' a control 100 wide at Left 40 becomes 125 wide at Left 50.
            If ywidth / xwidth < yheight / xheight Then
                ' CInt rounds to the nearest integer with ties going to even, so 62.5 becomes 62
                ' and 63.5 becomes 64.
                k.Width = CInt(CSng(kht * ywidth / xwidth))
            Else
                k.Width = CInt(CSng(kht * yheight / xheight))
            End If
            kht = k.Height
            ' The comparison is written the other way round, but it still selects the smaller
            ' ratio, so heights use the same factor as widths. On a tie the two ratios are equal,
            ' so either branch gives the same result.
            If yheight / xheight < ywidth / xwidth Then
                k.Height = CInt(CSng(kht * yheight / xheight))
            Else
                k.Height = CInt(CSng(kht * ywidth / xwidth))
            End If
            kht = k.Left
            If ywidth / xwidth < yheight / xheight Then
                k.Left = CInt(CSng(kht * ywidth / xwidth))
            Else
                k.Left = CInt(CSng(kht * yheight / xheight))
            End If
            kht = k.Top
            If yheight / xheight < ywidth / xwidth Then
                k.Top = CInt(CSng(kht * yheight / xheight))
            Else
                k.Top = CInt(CSng(kht * ywidth / xwidth))
            End If
            ' The test compares exact types, so a class derived from CsmCtl.textex falls through
            ' to the other branch and loses a point instead of gaining textsize.
            If (k.GetType Is GetType(CsmCtl.textex)) Then
                If yheight / xheight < ywidth / xwidth Then
                    k.Font = New Font(k.Font.Name, _
                            k.Font.Size * yheight / xheight + textsize, k.Font.Style)
                Else
                    k.Font = New Font(k.Font.Name, _
                            k.Font.Size * ywidth / xwidth + textsize, k.Font.Style)
                End If
            Else
                ' Controls other than CsmCtl.textex lose one point after scaling. A 9-point font
                ' at factor 1.25 becomes 10.25 points, and at factor 1 it still drops to 8.
                If yheight / xheight < ywidth / xwidth Then
                    k.Font = New Font(k.Font.Name, _
                        k.Font.Size * yheight / xheight - 1, k.Font.Style)
                Else
                    k.Font = New Font(k.Font.Name, _
                        k.Font.Size * ywidth / xwidth - 1, k.Font.Style)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' kubun chooses one shared buffer or balance row to reset to zeros and space-filled text. A
    ''' value with no branch, and 11, whose branch is empty, change nothing.
    ''' </summary>
    Public Sub datashoki(ByVal kubun As Integer)
        Dim zantuki As Integer
        Dim ni As Integer
        Select Case kubun
            Case 0
                ' Each Space(n) width equals the field's VBFixedString length, so the blanked text
                ' has exactly the record width.
                kaidata.kfile = CStr(Space(2))
                kaidata.kcode = CInt(0)
                kaidata.shogo = CStr(Space(34))
                kaidata.yuu1 = CStr(Space(3))
                kaidata.yuu2 = CStr(Space(4))
                kaidata.tokoro1 = CStr(Space(40))
                kaidata.tokoro2 = CStr(Space(40))
                kaidata.daihyousha = CStr(Space(20))
                kaidata.torisimari2 = CStr(Space(20))
                kaidata.torisimari3 = CStr(Space(20))
                kaidata.torisimari4 = CStr(Space(20))
                kaidata.torisimari5 = CStr(Space(20))
                kaidata.torisimari6 = CStr(Space(20))
                kaidata.torisimari7 = CStr(Space(20))
                kaidata.kansayaku1 = CStr(Space(20))
                kaidata.kansayaku2 = CStr(Space(20))
                kaidata.kansayaku3 = CStr(Space(20))
                kaidata.maxdensiwake = CInt(0)
                kaidata.maxsuisiwake = CInt(0)
                kaidata.maxhojo = CInt(0)
                kaidata.maxhojo = CInt(0)
                kaidata.maxaitesaki = CInt(0)
                kaidata.DescriptionCount = CInt(0)
                kaidata.dummydata1 = CInt(0)
                kaidata.dummydata2 = CInt(0)
                kaidata.dummydata3 = CInt(0)
                kaidata.kaisiseireki = CInt(0)
                kaidata.kimatuseireki = CInt(0)
                kaidata.kaisihi = CStr(Space(6))
                kaidata.kimatuhi = CStr(Space(6))
                kaidata.kisuu = CInt(0)
                kaidata.gyousyu = CStr(Space(1))
            ' Resets every field of siwake. Amounts go through CLng so the Long fields get a Long
            ' zero.
            Case 1
                siwake.flag = CInt(0)
                siwake.densort = CInt(0)
                siwake.denno = CInt(0)
                siwake.denshurui = CInt(0)
                siwake.denbangou = CInt(0)
                siwake.nen = CInt(0)
                siwake.tuki = CInt(0)
                siwake.hi = CInt(0)
                siwake.karicode = CInt(0)
                siwake.karicodeno = CInt(0)
                siwake.karishouhino = CInt(0)
                siwake.karishouhimei = CStr(Space(20))
                siwake.karimei = CStr(Space(20))
                siwake.karihojo = CInt(0)
                siwake.karihojono = CInt(0)
                siwake.karihojomei = CStr(Space(24))
                siwake.karikingaku = CLng(0)
                siwake.kasicode = CInt(0)
                siwake.kasicodeno = CInt(0)
                siwake.kasishouhino = CInt(0)
                siwake.kasishouhimei = CStr(Space(20))
                siwake.kasimei = CStr(Space(20))
                siwake.kasihojo = CInt(0)
                siwake.kasihojono = CInt(0)
                siwake.kasihojomei = CStr(Space(24))
                siwake.kasikingaku = CLng(0)
                siwake.aitesakino = CInt(0)
                siwake.aitesaki = CStr(Space(24))
                siwake.tekiyouno = CInt(0)
                siwake.tekiyou = CStr(Space(32))
                siwake.dummydata1 = CStr(Space(7))
                siwake.denban = CInt(0)
                siwake.prnshu = CInt(0)
                siwake.dummykin = CLng(0)
                siwake.dummymoji1 = CStr(Space(24))
                siwake.dummymoji2 = CStr(Space(24))
            Case 11
            ' Resets all nine fields of AuxiliaryBuffer.
            Case 2 '補助科目
                AuxiliaryBuffer.kakunin = CInt(0)
                AuxiliaryBuffer.sortno = CInt(0)
                AuxiliaryBuffer.hojono = CInt(0)
                AuxiliaryBuffer.hojo = CInt(0)
                AuxiliaryBuffer.kamokuno = CInt(0)
                AuxiliaryBuffer.kamokucode = CInt(0)
                AuxiliaryBuffer.senkana = CStr(Space(1))
                AuxiliaryBuffer.mei = CStr(Space(24))
                AuxiliaryBuffer.hyouhomei = CStr(Space(6))
            ' Leaves dummyaitesaki.sortno and the integer aitesaki field untouched, so they keep
            ' any earlier value.
            Case 3 '相手先
                dummyaitesaki.kakunin = CInt(0)
                dummyaitesaki.aitesakino = CInt(0)
                dummyaitesaki.kamokuno = CInt(0)
                dummyaitesaki.kamokucode = CInt(0)
                dummyaitesaki.senkana = CStr(Space(1))
                dummyaitesaki.mei = CStr(Space(24))
            ' Leaves DescriptionBuffer.sortno and the integer tekiyou field untouched.
            Case 4 '摘要
                DescriptionBuffer.kakunin = CInt(0)
                DescriptionBuffer.DescriptionNumber = CInt(0)
                DescriptionBuffer.kamokuno = CInt(0)
                DescriptionBuffer.kamokucode = CInt(0)
                DescriptionBuffer.senkana = CStr(Space(1))
                DescriptionBuffer.mei = CStr(Space(32))
            ' Resets every field of dummykamoku, including shouhino and shouhimei, which cases 8
            ' and 9 do not touch on their records.
            Case 5 '科目
                dummykamoku.kakunin = CInt(0)
                dummykamoku.kamokuno = CInt(0)
                dummykamoku.kamokucode = CInt(0)
                dummykamoku.kamokumei = CStr(Space(30))
                dummykamoku.hyoukamomei = CStr(Space(10))
                dummykamoku.hojoflag = CInt(0)
                dummykamoku.hojono = CInt(0)
                dummykamoku.hojo = CInt(0)
                dummykamoku.hojomei = CStr(Space(24))
                dummykamoku.hyouhomei = CStr(Space(6))
                dummykamoku.denhyouno = CInt(0)
                dummykamoku.shouhino = CInt(0)
                dummykamoku.shouhimei = CStr(Space(20))
            ' Clears entries 1 to 216 of one kamokuzan row. Entry 0 of the row and all other rows
            ' keep their values.
            Case 6
                For ni = 1 To 216
                    kamokuzan(zantuki, ni).kakunin = CInt(0)
                    kamokuzan(zantuki, ni).kamokuno = CInt(0)
                    kamokuzan(zantuki, ni).hojono = CInt(0)
                    kamokuzan(zantuki, ni).karitukikei = CLng(0)
                    kamokuzan(zantuki, ni).kasitukikei = CLng(0)
                    kamokuzan(zantuki, ni).kingaku = CLng(0)
                Next
            ' Same pattern as case 6, for hojozan entries 1 to 50.
            Case 7
                For ni = 1 To 50
                    hojozan(zantuki, ni).kakunin = CInt(0)
                    hojozan(zantuki, ni).kamokuno = CInt(0)
                    hojozan(zantuki, ni).hojono = CInt(0)
                    hojozan(zantuki, ni).karitukikei = CLng(0)
                    hojozan(zantuki, ni).kasitukikei = CLng(0)
                    hojozan(zantuki, ni).kingaku = CLng(0)
                Next
            ' Resets senkarikamoku except shouhino and shouhimei, which keep their previous
            ' values.
            Case 8
                senkarikamoku.kakunin = CInt(0)
                senkarikamoku.kamokuno = CInt(0)
                senkarikamoku.kamokucode = CInt(0)
                senkarikamoku.kamokumei = CStr(Space(30))
                senkarikamoku.hyoukamomei = CStr(Space(10))
                senkarikamoku.hojoflag = CInt(0)
                senkarikamoku.hojono = CInt(0)
                senkarikamoku.hojo = CInt(0)
                senkarikamoku.hojomei = CStr(Space(24))
                senkarikamoku.hyouhomei = CStr(Space(6))
                senkarikamoku.denhyouno = CInt(0)
            ' Mirrors case 8 for senkasikamoku, again leaving shouhino and shouhimei as they were.
            Case 9
                senkasikamoku.kakunin = CInt(0)
                senkasikamoku.kamokuno = CInt(0)
                senkasikamoku.kamokucode = CInt(0)
                senkasikamoku.kamokumei = CStr(Space(30))
                senkasikamoku.hyoukamomei = CStr(Space(10))
                senkasikamoku.hojoflag = CInt(0)
                senkasikamoku.hojono = CInt(0)
                senkasikamoku.hojo = CInt(0)
                senkasikamoku.hojomei = CStr(Space(24))
                senkasikamoku.hyouhomei = CStr(Space(6))
                senkasikamoku.denhyouno = CInt(0)
            ' Zeroes the single scratch balance record dummykamokuzan.
            Case 10
                dummykamokuzan.kakunin = CInt(0)
                dummykamokuzan.kamokuno = CInt(0)
                dummykamokuzan.hojono = CInt(0)
                dummykamokuzan.karitukikei = CLng(0)
                dummykamokuzan.kasitukikei = CLng(0)
                dummykamokuzan.kingaku = CLng(0)
            ' Resets TaxCategoryBuffer, with text widths matching its VBFixedString lengths of 20
            ' and 8.
            Case 12
                TaxCategoryBuffer.kakunin = CInt(0)
                TaxCategoryBuffer.sortno = CInt(0)
                TaxCategoryBuffer.shouhino = CInt(0)
                TaxCategoryBuffer.shouhimei = CStr(Space(20))
                TaxCategoryBuffer.hyoumei = CStr(Space(8))
        End Select
    End Sub
    ''' <summary>
    ''' Case 0 loads the default 216-entry account table into kamoku and derives each short name.
    ''' Case 1 resets the single record toukamoku. Any other kubun does nothing.
    ''' </summary>
    Public Sub shokikamoku(ByVal kubun As Integer)
        Dim i As Integer

        Select Case kubun
            Case 0

                ' Gives every slot its own number as kamokuno and clears text to empty strings
                ' rather than spaces as datashoki does. shouhino, shouhimei and denhyouno are not
                ' reset here.
                For i = 1 To 216
                    kamoku(i).kakunin = 0
                    kamoku(i).kamokuno = i
                    kamoku(i).kamokucode = 0
                    kamoku(i).kamokumei = ""
                    kamoku(i).hyoukamomei = ""
                    kamoku(i).hojoflag = 0
                    kamoku(i).hojono = 0
                    kamoku(i).hojo = 0
                    kamoku(i).hojomei = ""
                    kamoku(i).hyouhomei = ""

                Next
                ' Codes do not rise with the index: entries 48 and 49 get 888 and 999 between 189
                ' and 211, and entry 216 gets 471 after 955. Code-to-index lookups therefore
                ' cannot rely on order. Every code in this table is distinct, though several names
                ' repeat.
                kamoku(1).kamokucode = 111
                kamoku(1).kamokumei = "現　金"
                kamoku(2).kamokucode = 112
                kamoku(2).kamokumei = "現金２"
                kamoku(3).kamokucode = 113
                kamoku(3).kamokumei = "現金３"
                kamoku(4).kamokucode = 121
                kamoku(4).kamokumei = "当座預金"
                kamoku(5).kamokucode = 122
                kamoku(5).kamokumei = "当座２"
                kamoku(6).kamokucode = 123
                kamoku(6).kamokumei = "当座３"
                kamoku(7).kamokucode = 124
                kamoku(7).kamokumei = "当座４"
                kamoku(8).kamokucode = 125
                kamoku(8).kamokumei = "当座５"
                kamoku(9).kamokucode = 126
                kamoku(9).kamokumei = "当座６"
                kamoku(10).kamokucode = 127
                kamoku(10).kamokumei = "当座７"
                kamoku(11).kamokucode = 128
                kamoku(11).kamokumei = "当座８"
                kamoku(12).kamokucode = 129
                kamoku(12).kamokumei = "当座９"
                kamoku(13).kamokucode = 131
                kamoku(13).kamokumei = "普通預金"
                kamoku(14).kamokucode = 132
                kamoku(14).kamokumei = "普通２"
                kamoku(15).kamokucode = 133
                kamoku(15).kamokumei = "普通３"
                kamoku(16).kamokucode = 134
                kamoku(16).kamokumei = "普通４"
                kamoku(17).kamokucode = 135
                kamoku(17).kamokumei = "普通５"
                kamoku(18).kamokucode = 136
                kamoku(18).kamokumei = "普通６"
                kamoku(19).kamokucode = 137
                kamoku(19).kamokumei = "普通７"
                kamoku(20).kamokucode = 138
                kamoku(20).kamokumei = "普通８"
                kamoku(21).kamokucode = 139
                kamoku(21).kamokumei = "普通９"
                kamoku(22).kamokucode = 141
                kamoku(22).kamokumei = "定期預金"
                kamoku(23).kamokucode = 142
                kamoku(23).kamokumei = "定期積金"
                kamoku(24).kamokucode = 143
                kamoku(24).kamokumei = "定期３"
                kamoku(25).kamokucode = 144
                kamoku(25).kamokumei = "定期４"
                kamoku(26).kamokucode = 145
                kamoku(26).kamokumei = "定期５"
                kamoku(27).kamokucode = 151
                kamoku(27).kamokumei = "受取手形"
                kamoku(28).kamokucode = 152
                kamoku(28).kamokumei = "売掛金"
                kamoku(29).kamokucode = 153
                kamoku(29).kamokumei = "営債権１"
                kamoku(30).kamokucode = 154
                kamoku(30).kamokumei = "営債権２"
                kamoku(31).kamokucode = 161
                kamoku(31).kamokumei = "債権償却特別勘定"
                kamoku(32).kamokucode = 162
                kamoku(32).kamokumei = "貸倒引当金"
                kamoku(33).kamokucode = 171
                kamoku(33).kamokumei = "商品"
                kamoku(34).kamokucode = 172
                kamoku(34).kamokumei = "製品"
                kamoku(35).kamokucode = 173
                kamoku(35).kamokumei = "半製品"
                kamoku(36).kamokucode = 174
                kamoku(36).kamokumei = "原材料"
                kamoku(37).kamokucode = 175
                kamoku(37).kamokumei = "仕掛品"
                kamoku(38).kamokucode = 176
                kamoku(38).kamokumei = "棚卸１"
                kamoku(39).kamokucode = 181
                kamoku(39).kamokumei = "前渡金"
                kamoku(40).kamokucode = 182
                kamoku(40).kamokumei = "短期貸付金"
                kamoku(41).kamokucode = 183
                kamoku(41).kamokumei = "仮払金"
                kamoku(42).kamokucode = 184
                kamoku(42).kamokumei = "前払費用"
                kamoku(43).kamokucode = 185
                kamoku(43).kamokumei = "未収入金"
                kamoku(44).kamokucode = 186
                kamoku(44).kamokumei = "有価証券"
                kamoku(45).kamokucode = 187
                kamoku(45).kamokumei = "流動１"
                kamoku(46).kamokucode = 188
                kamoku(46).kamokumei = "流動２"
                kamoku(47).kamokucode = 189
                kamoku(47).kamokumei = "仮払消費税"
                kamoku(48).kamokucode = 888
                kamoku(48).kamokumei = "諸口"
                kamoku(49).kamokucode = 999
                kamoku(49).kamokumei = "未整理勘定"
                kamoku(50).kamokucode = 211
                kamoku(50).kamokumei = "建物"
                kamoku(51).kamokucode = 212
                kamoku(51).kamokumei = "建物付属設備"
                kamoku(52).kamokucode = 213
                kamoku(52).kamokumei = "構築物"
                kamoku(53).kamokucode = 214
                kamoku(53).kamokumei = "機械装置"
                kamoku(54).kamokucode = 215
                kamoku(54).kamokumei = "車両運搬具"
                kamoku(55).kamokucode = 216
                kamoku(55).kamokumei = "工具器具備品"
                kamoku(56).kamokucode = 217
                kamoku(56).kamokumei = "有形１"
                kamoku(57).kamokucode = 218
                kamoku(57).kamokumei = "有形２"
                kamoku(58).kamokucode = 221
                kamoku(58).kamokumei = "土地"
                kamoku(59).kamokucode = 222
                kamoku(59).kamokumei = "建設仮勘定"
                kamoku(60).kamokucode = 251
                kamoku(60).kamokumei = "減価償却累計額"
                kamoku(61).kamokucode = 261
                kamoku(61).kamokumei = "借地権"
                kamoku(62).kamokucode = 262
                kamoku(62).kamokumei = "電話加入権"
                kamoku(63).kamokucode = 263
                kamoku(63).kamokumei = "無形１"
                kamoku(64).kamokucode = 271
                kamoku(64).kamokumei = "投資有価証券"
                kamoku(65).kamokucode = 272
                kamoku(65).kamokumei = "出資金"
                kamoku(66).kamokucode = 273
                kamoku(66).kamokumei = "長期貸付金"
                kamoku(67).kamokucode = 274
                kamoku(67).kamokumei = "差入保証金"
                kamoku(68).kamokucode = 275
                kamoku(68).kamokumei = "敷金"
                kamoku(69).kamokucode = 276
                kamoku(69).kamokumei = "保険積立金"
                kamoku(70).kamokucode = 277
                kamoku(70).kamokumei = "投資１"
                kamoku(71).kamokucode = 278
                kamoku(71).kamokumei = "投資２"
                kamoku(72).kamokucode = 291
                kamoku(72).kamokumei = "繰延資産"
                kamoku(73).kamokucode = 292
                kamoku(73).kamokumei = "繰延１"
                kamoku(74).kamokucode = 293
                kamoku(74).kamokumei = "繰延２"
                kamoku(75).kamokucode = 294
                kamoku(75).kamokumei = "繰延３"
                kamoku(76).kamokucode = 311
                kamoku(76).kamokumei = "支払手形"
                kamoku(77).kamokucode = 312
                kamoku(77).kamokumei = "買掛金"
                kamoku(78).kamokucode = 313
                kamoku(78).kamokumei = "短期借入金"
                kamoku(79).kamokucode = 314
                kamoku(79).kamokumei = "未払金"
                kamoku(80).kamokucode = 315
                kamoku(80).kamokumei = "未払費用"
                kamoku(81).kamokucode = 316
                kamoku(81).kamokumei = "未払法人税等"
                kamoku(82).kamokucode = 317
                kamoku(82).kamokumei = "前受金"
                kamoku(83).kamokucode = 318
                kamoku(83).kamokumei = "預り金"
                kamoku(84).kamokucode = 319
                kamoku(84).kamokumei = "仮受金"
                kamoku(85).kamokucode = 321
                kamoku(85).kamokumei = "割引手形"
                kamoku(86).kamokucode = 322
                kamoku(86).kamokumei = "未払消費税"
                kamoku(87).kamokucode = 323
                kamoku(87).kamokumei = "未払配当金"
                kamoku(88).kamokucode = 324
                kamoku(88).kamokumei = "流動負債１"
                kamoku(89).kamokucode = 325
                kamoku(89).kamokumei = "賞与引当金"
                kamoku(90).kamokucode = 326
                kamoku(90).kamokumei = "仮受消費税"
                kamoku(91).kamokucode = 361
                kamoku(91).kamokumei = "長期借入金"
                kamoku(92).kamokucode = 362
                kamoku(92).kamokumei = "預り保証金"
                kamoku(93).kamokucode = 363
                kamoku(93).kamokumei = "長期預り金"
                kamoku(94).kamokucode = 364
                kamoku(94).kamokumei = "個人借入金"
                kamoku(95).kamokucode = 365
                kamoku(95).kamokumei = "退職給与引当金"
                kamoku(96).kamokucode = 411
                kamoku(96).kamokumei = "資本金"
                kamoku(97).kamokucode = 421
                kamoku(97).kamokumei = "資本準備金"
                kamoku(98).kamokucode = 422
                kamoku(98).kamokumei = "その他資本剰余金"
                kamoku(99).kamokucode = 431
                kamoku(99).kamokumei = "利益準備金"
                kamoku(100).kamokucode = 432
                kamoku(100).kamokumei = "別途積立金"
                kamoku(101).kamokucode = 441
                kamoku(101).kamokumei = "自己株式"
                kamoku(102).kamokucode = 451
                kamoku(102).kamokumei = "その他有価証券評価差額金"
                kamoku(103).kamokucode = 452
                kamoku(103).kamokumei = "その他評価・換金差額等"
                kamoku(104).kamokucode = 461
                kamoku(104).kamokumei = "新株予約金"
                kamoku(105).kamokucode = 612
                kamoku(105).kamokumei = "売上高"
                kamoku(106).kamokucode = 613
                kamoku(106).kamokumei = "売上２"
                kamoku(107).kamokucode = 614
                kamoku(107).kamokumei = "売上３"
                kamoku(108).kamokucode = 615
                kamoku(108).kamokumei = "売上４"
                kamoku(109).kamokucode = 618
                kamoku(109).kamokumei = "値引き戻り高"
                kamoku(110).kamokucode = 711
                kamoku(110).kamokumei = "期首棚卸高"
                kamoku(111).kamokucode = 712
                kamoku(111).kamokumei = "仕入高"
                kamoku(112).kamokucode = 713
                kamoku(112).kamokumei = "仕入２"
                kamoku(113).kamokucode = 714
                kamoku(113).kamokumei = "仕入３"
                kamoku(114).kamokucode = 715
                kamoku(114).kamokumei = "仕入４"
                kamoku(115).kamokucode = 716
                kamoku(115).kamokumei = "仕入５"
                kamoku(116).kamokucode = 718
                kamoku(116).kamokumei = "値引き戻り高"
                kamoku(117).kamokucode = 719
                kamoku(117).kamokumei = "期末棚卸高"
                kamoku(118).kamokucode = 721
                kamoku(118).kamokumei = "期首材料棚卸高"
                kamoku(119).kamokucode = 722
                kamoku(119).kamokumei = "材料仕入高"
                kamoku(120).kamokucode = 723
                kamoku(120).kamokumei = "材料仕入２"
                kamoku(121).kamokucode = 724
                kamoku(121).kamokumei = "材料仕入３"
                kamoku(122).kamokucode = 725
                kamoku(122).kamokumei = "材料仕入４"
                kamoku(123).kamokucode = 726
                kamoku(123).kamokumei = "材料仕入５"
                kamoku(124).kamokucode = 727
                kamoku(124).kamokumei = "材料仕入６"
                kamoku(125).kamokucode = 728
                kamoku(125).kamokumei = "値引き戻り高"
                kamoku(126).kamokucode = 729
                kamoku(126).kamokumei = "期末材料棚卸高"
                kamoku(127).kamokucode = 731
                kamoku(127).kamokumei = "役員報酬"
                kamoku(128).kamokucode = 732
                kamoku(128).kamokumei = "賃金給料"
                kamoku(129).kamokucode = 733
                kamoku(129).kamokumei = "雑給"
                kamoku(130).kamokucode = 734
                kamoku(130).kamokumei = "賞与"
                kamoku(131).kamokucode = 735
                kamoku(131).kamokumei = "労務費１"
                kamoku(132).kamokucode = 736
                kamoku(132).kamokumei = "法定福利費"
                kamoku(133).kamokucode = 737
                kamoku(133).kamokumei = "福利厚生費"
                kamoku(134).kamokucode = 741
                kamoku(134).kamokumei = "外注加工費"
                kamoku(135).kamokucode = 742
                kamoku(135).kamokumei = "旅費交通費"
                kamoku(136).kamokucode = 743
                kamoku(136).kamokumei = "通信費"
                kamoku(137).kamokucode = 744
                kamoku(137).kamokumei = "交際費"
                kamoku(138).kamokucode = 745
                kamoku(138).kamokumei = "減価償却費"
                kamoku(139).kamokucode = 746
                kamoku(139).kamokumei = "地代家賃"
                kamoku(140).kamokucode = 747
                kamoku(140).kamokumei = "保険料"
                kamoku(141).kamokucode = 748
                kamoku(141).kamokumei = "修繕費"
                kamoku(142).kamokucode = 749
                kamoku(142).kamokumei = "水道光熱費"
                kamoku(143).kamokucode = 750
                kamoku(143).kamokumei = "リース料"
                kamoku(144).kamokucode = 751
                kamoku(144).kamokumei = "ガソリン代"
                kamoku(145).kamokucode = 752
                kamoku(145).kamokumei = "消耗品費"
                kamoku(146).kamokucode = 753
                kamoku(146).kamokumei = "租税公課"
                kamoku(147).kamokucode = 754
                kamoku(147).kamokumei = "運賃"
                kamoku(148).kamokucode = 755
                kamoku(148).kamokumei = "荷造包装費"
                kamoku(149).kamokucode = 756
                kamoku(149).kamokumei = "事務用品費"
                kamoku(150).kamokucode = 757
                kamoku(150).kamokumei = "広告宣伝費"
                kamoku(151).kamokucode = 758
                kamoku(151).kamokumei = "支払手数料"
                kamoku(152).kamokucode = 759
                kamoku(152).kamokumei = "諸会費"
                kamoku(153).kamokucode = 760
                kamoku(153).kamokumei = "会議費"
                kamoku(154).kamokucode = 761
                kamoku(154).kamokumei = "新聞図書費"
                kamoku(155).kamokucode = 762
                kamoku(155).kamokumei = "貸倒引当金繰入額"
                kamoku(156).kamokucode = 763
                kamoku(156).kamokumei = "製造経費１"
                kamoku(157).kamokucode = 764
                kamoku(157).kamokumei = "製造経費２"
                kamoku(158).kamokucode = 765
                kamoku(158).kamokumei = "製造経費３"
                kamoku(159).kamokucode = 769
                kamoku(159).kamokumei = "雑費"
                kamoku(160).kamokucode = 770
                kamoku(160).kamokumei = "他勘定振替高"
                kamoku(161).kamokucode = 771
                kamoku(161).kamokumei = "期首仕掛品棚卸高"
                kamoku(162).kamokucode = 772
                kamoku(162).kamokumei = "期末仕掛品棚卸高"
                kamoku(163).kamokucode = 831
                kamoku(163).kamokumei = "役員報酬"
                kamoku(164).kamokucode = 832
                kamoku(164).kamokumei = "給与手当"
                kamoku(165).kamokucode = 833
                kamoku(165).kamokumei = "雑給"
                kamoku(166).kamokucode = 834
                kamoku(166).kamokumei = "賞与"
                kamoku(167).kamokucode = 835
                kamoku(167).kamokumei = "人件費１"
                kamoku(168).kamokucode = 836
                kamoku(168).kamokumei = "法定福利費"
                kamoku(169).kamokucode = 837
                kamoku(169).kamokumei = "福利厚生費"
                kamoku(170).kamokucode = 841
                kamoku(170).kamokumei = "外注費"
                kamoku(171).kamokucode = 842
                kamoku(171).kamokumei = "旅費交通費"
                kamoku(172).kamokucode = 843
                kamoku(172).kamokumei = "通信費"
                kamoku(173).kamokucode = 844
                kamoku(173).kamokumei = "交際費"
                kamoku(174).kamokucode = 845
                kamoku(174).kamokumei = "減価償却費"
                kamoku(175).kamokucode = 846
                kamoku(175).kamokumei = "地代家賃"
                kamoku(176).kamokucode = 847
                kamoku(176).kamokumei = "保険料"
                kamoku(177).kamokucode = 848
                kamoku(177).kamokumei = "修繕費"
                kamoku(178).kamokucode = 849
                kamoku(178).kamokumei = "水道光熱費"
                kamoku(179).kamokucode = 850
                kamoku(179).kamokumei = "リース料"
                kamoku(180).kamokucode = 851
                kamoku(180).kamokumei = "ガソリン代"
                kamoku(181).kamokucode = 852
                kamoku(181).kamokumei = "消耗品費"
                kamoku(182).kamokucode = 853
                kamoku(182).kamokumei = "租税公課"
                kamoku(183).kamokucode = 854
                kamoku(183).kamokumei = "運賃"
                kamoku(184).kamokucode = 855
                kamoku(184).kamokumei = "荷造包装費"
                kamoku(185).kamokucode = 856
                kamoku(185).kamokumei = "事務用品費"
                kamoku(186).kamokucode = 857
                kamoku(186).kamokumei = "広告宣伝費"
                kamoku(187).kamokucode = 858
                kamoku(187).kamokumei = "支払手数料"
                kamoku(188).kamokucode = 859
                kamoku(188).kamokumei = "諸会費"
                kamoku(189).kamokucode = 860
                kamoku(189).kamokumei = "会議費"
                kamoku(190).kamokucode = 861
                kamoku(190).kamokumei = "新聞図書費"
                kamoku(191).kamokucode = 862
                kamoku(191).kamokumei = "貸倒引当金繰入額"
                kamoku(192).kamokucode = 863
                kamoku(192).kamokumei = "販管費１"
                kamoku(193).kamokucode = 864
                kamoku(193).kamokumei = "販管費２"
                kamoku(194).kamokucode = 865
                kamoku(194).kamokumei = "販管費３"
                kamoku(195).kamokucode = 869
                kamoku(195).kamokumei = "雑費"
                kamoku(196).kamokucode = 911
                kamoku(196).kamokumei = "受取利息"
                kamoku(197).kamokucode = 912
                kamoku(197).kamokumei = "受取配当金"
                kamoku(198).kamokucode = 913
                kamoku(198).kamokumei = "営業外収１"
                kamoku(199).kamokucode = 914
                kamoku(199).kamokumei = "雑収入"
                kamoku(200).kamokucode = 921
                kamoku(200).kamokumei = "支払利息割引料"
                kamoku(201).kamokucode = 922
                kamoku(201).kamokumei = "営業外費１"
                kamoku(202).kamokucode = 923
                kamoku(202).kamokumei = "営業外費２"
                kamoku(203).kamokucode = 924
                kamoku(203).kamokumei = "雑損失"
                kamoku(204).kamokucode = 931
                kamoku(204).kamokumei = "固定資産売却益"
                kamoku(205).kamokucode = 932
                kamoku(205).kamokumei = "貸倒引当金戻入益"
                kamoku(206).kamokucode = 933
                kamoku(206).kamokumei = "有価証券売却益"
                kamoku(207).kamokucode = 934
                kamoku(207).kamokumei = "投資有価証券売却益"
                kamoku(208).kamokucode = 941
                kamoku(208).kamokumei = "固定資産売却損"
                kamoku(209).kamokucode = 942
                kamoku(209).kamokumei = "固定資産除却損"
                kamoku(210).kamokucode = 943
                kamoku(210).kamokumei = "特別損２"
                kamoku(211).kamokucode = 951
                kamoku(211).kamokumei = "法人税等"
                kamoku(212).kamokucode = 952
                kamoku(212).kamokumei = "積立金目的取崩額"
                kamoku(213).kamokucode = 953
                kamoku(213).kamokumei = "中間配当金"
                kamoku(214).kamokucode = 954
                kamoku(214).kamokumei = "利益準備金積立額"
                kamoku(215).kamokucode = 955
                kamoku(215).kamokumei = "取り崩し１"
                kamoku(216).kamokucode = 471
                kamoku(216).kamokumei = "前期繰越利益剰余金"
                For i = 1 To 216
                    Dim len4 As Integer
                    len4 = Len(kamoku(i).kamokumei)
                    If (len4 > 5) Then
                        len4 = 5
                    End If
                    kamoku(i).hyoukamomei = kamoku(i).kamokumei.Substring(0, len4)
                Next


            ' kakunin is set to 1 here, while the case 0 loop sets every kamoku entry's kakunin to
            ' 0.
            Case 1
                toukamoku.kakunin = 1
                toukamoku.kamokuno = i
                toukamoku.kamokucode = 0
                toukamoku.kamokumei = ""
                toukamoku.hyoukamomei = ""
                toukamoku.hojoflag = 0
                toukamoku.hojono = 0
                toukamoku.hojo = 0
                toukamoku.hojomei = ""
                toukamoku.hyouhomei = ""
        End Select
    End Sub
    ''' <summary>
    ''' Rounds in1 to a Long using its decimal text from Str, split at the decimal point. The
    ''' integer part is kept, and Math.Sign adds one away from zero when rounding up. shori 1 rounds
    ''' on the first decimal, 10 rounds to tens, 2 truncates, 3 rounds up any fraction, and 4 rounds
    ''' up from .51. A zero input or an unknown mode returns 0.
    ''' </summary>
    Public Function hasuusyori(ByVal in1 As Double, ByVal shori As Integer) As Long
        Dim sv As String
        Dim sk3 As String
        Dim sk4 As String
        Dim ins3 As Integer
        Dim ot As Long
        Select Case shori
            Case 1

                If in1 <> 0 Then
                    ' Str puts a leading space before non-negative numbers, and Trim removes it.
                    ' Negative numbers keep their minus sign, so sv carries the sign into Val.
                    sk3 = Trim(Str(in1))

                    ins3 = InStr(sk3, ".")
                    If ins3 >= 1 Then
                        sv = Trim(Mid(sk3, 1, ins3 - 1))
                        ' Only the first decimal digit decides the result: 2.5 gives 3, 2.49 gives
                        ' 2 and -2.5 gives -3.
                        sk4 = Mid(sk3, ins3 + 1, 1)
                        If Val(sk4) >= 5 Then
                            ot = (Val(sv) + Math.Sign(in1))
                        Else
                            ot = Val(sv)
                        End If
                    Else
                        ' A whole number has no decimal point, so its text is already the result.
                        ot = Val(sk3)
                    End If
                End If
            Case 10
                If in1 <> 0 Then
                    ' The amount is scaled down so the ones digit becomes the fraction. For
                    ' example, 1235 becomes 123.5, rounds to 124, and returns as 1240.
                    in1 = in1 / 10
                    sk3 = Trim(Str(in1))
                    ins3 = InStr(sk3, ".")
                    If ins3 >= 1 Then
                        sv = Trim(Mid(sk3, 1, ins3 - 1))

                        ' The whole fraction text is kept and prefixed with "0." so it compares as
                        ' a number. 1234 gives 123.4, fraction 0.4, result 1230.
                        sk4 = Mid(sk3, ins3 + 1, Len(sk3) - ins3)

                        sk4 = "0." & sk4
                        If Val(sk4) >= 0.5 Then
                            ot = (Val(sv) + Math.Sign(in1))
                        Else
                            ot = Val(sv)
                        End If
                    Else
                        ot = Val(sk3)
                    End If
                    ' This restores the tens scale for both branches, including a quotient that
                    ' had no fraction.
                    ot = ot * 10

                End If
            ' Drops the fraction toward zero: 7.9 gives 7 and -7.9 gives -7.
            Case 2
                If in1 <> 0 Then
                    sk3 = Trim(Str(in1))
                    ins3 = InStr(sk3, ".")
                    If ins3 >= 1 Then
                        sv = Trim(Mid(sk3, 1, ins3 - 1))
                        ot = Val(sv)
                    Else
                        ot = Val(sk3)
                    End If
                End If
            Case 3
                If in1 <> 0 Then
                    sk3 = Trim(Str(in1))
                    ins3 = InStr(sk3, ".")
                    If ins3 >= 1 Then
                        sv = Trim(Mid(sk3, 1, ins3 - 1))
                        ' Any fraction, however small, adds one away from zero. 7.01 gives 8 and
                        ' -7.01 gives -8, while 7 stays 7 through the Else branch.
                        ot = (Val(sv) + Math.Sign(in1))
                    Else
                        ot = Val(sk3)
                    End If
                End If
            Case 4
                If in1 <> 0 Then
                    sk3 = Trim(Str(in1))
                    ins3 = InStr(sk3, ".")
                    If ins3 >= 1 Then
                        sv = Trim(Mid(sk3, 1, ins3 - 1))
                        ' Reads up to two decimal digits, and rounds away from zero only at 51 or
                        ' above.
                        sk4 = Mid(sk3, ins3 + 1, 2)

                        ' A single digit is padded to two, so 7.5 reads as "50" and stays 7, while
                        ' 7.51 gives 8. A third digit is never read, so 7.509 also stays 7.
                        If Len(sk4) = 1 Then sk4 = sk4 & "0"

                        If Val(sk4) >= 51 Then
                            ot = (Val(sv) + Math.Sign(in1))
                        Else
                            ot = Val(sv)
                        End If
                    Else
                        ot = Val(sk3)
                    End If
                Else
                    ' Only this mode sets the zero result explicitly. The other modes reach the
                    ' same 0 through ot's default.
                    ot = 0
                End If
        End Select
        ' ot is 0 when no branch assigned it, which happens for zero input and for any shori other
        ' than 1, 10, 2, 3 or 4.
        Return ot
    End Function
    ''' <summary>
    ''' Formats a yymmdd string as era text. ByRef means the caller's variable also receives the
    ''' zero-padded six-character form when it came in with five characters.
    ''' </summary>
    Public Function gennentukihi(ByRef hiduke As String) As String
        Dim dummy As String
        Dim nen As String
        Dim tuki As String
        Dim hi As String
        Dim wareki As String

        If Len(hiduke) = 5 Then
            hiduke = "0" & hiduke
        End If
        ' Fixed positions are used: characters 1-2 are the year, 3-4 the month and 5-6 the day.
        nen = Mid(hiduke, 1, 2)
        tuki = Mid(hiduke, 3, 2)
        hi = Mid(hiduke, 5, 2)
        nen = Trim(nen)

        wareki = "令和"

        ' Years of 31 or more have 30 subtracted, so "33" becomes 3 and then "03" after padding.
        ' Lower years such as "02" pass through unchanged. The subtraction relies on implicit
        ' string-to-number conversion of Str's result.
        If Val(nen) >= 31 Then
            nen = Trim(Str(Val(nen)) - 30)
        End If
        ' Padding runs after the subtraction, so the year always leaves as two characters.
        If Len(nen) = 1 Then
            nen = "0" & nen
        End If
        ' Month and day come from Mid and are two characters long unless the input is shorter than
        ' six characters. These checks only matter for short input.
        If Len(tuki) = 1 Then
            tuki = "0" & tuki
        End If
        If Len(hi) = 1 Then
            hi = "0" & hi
        End If
        ' For example, "20415" is padded to "020415" and yields "令和02年04月15日".
        dummy = (wareki & nen & "年" & tuki & "月" & hi & "日")
        Return dummy
    End Function
End Module
