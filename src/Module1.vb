Option Compare Text

'各フォームが共有する値
Module Module1

#Region "パスとモード"
    Public RalvaNiaStartUpPath As String        'プログラムのフォルダ（末尾に \ なし）
    Public CompeDirPath As String               'コンペ用データフォルダ（末尾に \ あり）
    Public OutputStylePath As String            'グリッド表示項目の保存フォルダ（末尾に \ あり）

    Public UserDataMode As Integer              '-1:データなし 0:登録なし 1:サンプル 2:本人 3:コンペ
    Public Enum UserMode
        GOLFCOMPE = 3
    End Enum
    ''' <summary>
    ''' UserDataModeCompe takes its value from UserMode.GOLFCOMPE, so both stand for 3, the compe
    ''' value of UserDataMode.
    ''' </summary>
    Public Enum UserDataModeEnum
        UserDataModeCompe = UserMode.GOLFCOMPE
    End Enum
    Public OpenCompeFormFlag As Boolean         '起動引数 c
    Public DevelopVer As Boolean = False        '開発用ツールを表示しない
#End Region

#Region "名前"
    Public OldCurCompeName As String = ""
    Public NewCompeInputStr As String = ""
    Public CompeDuplicateName As String = ""
    Public HyousiTitle As String = ""
    Public Const SAMPLE_DATA_NAME As String = "＜小原庄助＞"
    Public pRalvaNiaVersionStr As String = "9.2.0"
    Public pgColorCode As String = "0"
    Public MasterKeyName As String = ""
#End Region

#Region "共有データ"
    Public MyScreenH As Integer
    Public CourseVerNo As Integer
    Public HomeCourseId As Integer = -1         '-1:ホームコースなし
    Public dvPub As DataView
    Public ClubKensakuSortMode As Integer
    Public ClubKensakuKenSelectedIndex As Integer
    Public PlayInfoIDArr() As Integer
    Public CurPhotoN As Integer
    Public DefltDate As Date = #1/1/1900#       '大昔の日付
    ''' <summary>
    ''' Holds 47 prefecture names ordered from north to south, indexed 0 to 46.
    ''' </summary>
    Public KenList() As String = {"北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", _
        "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", _
        "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", _
        "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", _
        "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", _
        "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県"}
    Public CurHdcpMode As Integer
    Public Const cPEX_HDCP As String = "PEX_HDCP"   '隠しホールのストローク合計の列
#End Region

#Region "構造体"
    Public Structure DgrdColToPrint
        Dim ColName As String
        Dim HeaderText As String
        Dim Format As String
        Dim Alignment As String
        Dim ListTitle As String
        Dim Width As Integer
        Dim EnPrint As Boolean
    End Structure
    ''' <summary>
    ''' These arrays are declared without bounds, so they hold Nothing until they are ReDim'd.
    ''' </summary>
    Public DgrdColParam() As DgrdColToPrint
    Public MembersColParam() As DgrdColToPrint
    Public MembersCsvHeaderStr As String = ""

    ''' <summary>
    ''' Runs parallel to CompeMembersHeaderName: entry k here is the column shown under header k
    ''' there. For example, MeiboOpt5 pairs with 性別 and MeiboOpt2 with 組. Both arrays have 20
    ''' entries and must change together.
    ''' </summary>
    Public CompeMembersColName() As String = {"Name", "Furigana", "MeiboOpt5", "MeiboOpt3", "MeiboOpt4", "MeiboOpt2", _
        "BirthDate", "JGAHdcp", "CmpHdcp", "MobTel", "HomeTel", "WorkTel", "MobMail", "YuubinNo", _
        "Address", "Company", "Fax", "Note", "MeiboOpt6", "MeiboOpt7"}
    Public CompeMembersHeaderName() As String = {"氏名", "フリガナ", "性別", "スタート", "時刻", "組", _
        "生年月日", "JGAHDCP", "コンペHDCP", "携帯電話", "自宅電話", "勤務先電話", "携帯メール", "郵便番号", _
        "住所", "会社名", "FAX", "備考", "不参加", "リーダー"}

    Public Structure PeriaParamType
        Dim CompeName As String
        Dim PriOrderName As String
        Dim OutStartTime As String
        Dim InStartTime As String
        Dim CourseInfo() As String
        Dim HdcpHall() As Boolean
        Dim HdcpMode As Integer
        Dim Priority As Integer
        Dim GrpMode As Integer
        Dim StartTimeStep As Integer
        Dim PeriPar As Integer
        Dim MaxHdcp As Integer
        Dim StrkLimit As Integer
        Dim ShowScrParDif As Boolean
        Dim ReOrderHideHall As Boolean
        Dim AdjustTeeHDCP As Boolean
    End Structure
    Public PeriaParam As PeriaParamType

    Public Structure PlayClubAndDate
        Dim ClubID As Integer
        Dim PlayDate As Date
        Dim PlayInfoID As Integer
    End Structure

    Public Structure DetailCmbAndName
        Dim ShortName As String
        Dim StCmbIndex As Integer
    End Structure

    Public Structure OldAndNewClubName
        Dim OldClubName As String
        Dim NewClubName As String
        Dim KenMame As String
    End Structure
#End Region

    ''' <summary>
    ''' A module's Sub New runs once, before the module is first used. It sizes
    ''' PeriaParam.CourseInfo to 21 entries (0 to 20) and HdcpHall to 18 (0 to 17).
    ''' </summary>
    Sub New()
        ReDim PeriaParam.CourseInfo(20)
        ReDim PeriaParam.HdcpHall(17)
    End Sub

    'RalvaNia のデータファイル名（.mdb）か
    Public Function IsRalvaNiaPath(ByVal name As String) As Boolean
        ' Nothing gives False. The suffix match ignores case, so "DATA.MDB" gives True.
        Return name IsNot Nothing AndAlso name.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase)
    End Function

#Region "フリガナ"
    ''' <summary>
    ''' Keeps the full text last seen for each box, so each call converts only what changed since
    ''' the previous call. Entries are never removed.
    ''' </summary>
    Private ReadOnly FuriganaLastText As New Dictionary(Of TextBox, String)
    Private Const ZenKana As String = "ァアィイゥウェエォオカガキギクグケゲコゴサザシジスズセゼソゾタダチヂッツヅテデトドナニヌネノハバパヒビピフブプヘベペホボポマミムメモャヤュユョヨラリルレロヮワヰヱヲンヴー"
    ''' <summary>
    ''' Parallel to ZenKana: the character at index k of ZenKana becomes HanKana(k). Voiced kana
    ''' become two characters, such as ガ to ｶﾞ. ヮ, ヰ and ヱ have no half-width form and become ﾜ, ｲ
    ''' and ｴ.
    ''' </summary>
    Private ReadOnly HanKana() As String = {"ｧ", "ｱ", "ｨ", "ｲ", "ｩ", "ｳ", "ｪ", "ｴ", "ｫ", "ｵ", "ｶ", "ｶﾞ", "ｷ", "ｷﾞ", "ｸ", "ｸﾞ", "ｹ", "ｹﾞ", "ｺ", "ｺﾞ", _
        "ｻ", "ｻﾞ", "ｼ", "ｼﾞ", "ｽ", "ｽﾞ", "ｾ", "ｾﾞ", "ｿ", "ｿﾞ", "ﾀ", "ﾀﾞ", "ﾁ", "ﾁﾞ", "ｯ", "ﾂ", "ﾂﾞ", "ﾃ", "ﾃﾞ", "ﾄ", "ﾄﾞ", _
        "ﾅ", "ﾆ", "ﾇ", "ﾈ", "ﾉ", "ﾊ", "ﾊﾞ", "ﾊﾟ", "ﾋ", "ﾋﾞ", "ﾋﾟ", "ﾌ", "ﾌﾞ", "ﾌﾟ", "ﾍ", "ﾍﾞ", "ﾍﾟ", "ﾎ", "ﾎﾞ", "ﾎﾟ", _
        "ﾏ", "ﾐ", "ﾑ", "ﾒ", "ﾓ", "ｬ", "ﾔ", "ｭ", "ﾕ", "ｮ", "ﾖ", "ﾗ", "ﾘ", "ﾙ", "ﾚ", "ﾛ", "ﾜ", "ﾜ", "ｲ", "ｴ", "ｦ", "ﾝ", "ｳﾞ", "ｰ"}

    ' 前回の呼び出しから箱に打ち込まれた文字の読みを半角カタカナで返す。
    ' かな・カナはその読み、漢字など読みの取れない文字は "" になる（IME がないため）。
    Public Function ConvToFurigana(ByVal box As TextBox) As String
        Dim Before As String = ""
        Dim Typed As String = box.Text
        Dim n As Integer = 0
        Dim Result As New System.Text.StringBuilder

        ' TryGetValue leaves Before as Nothing when the box has no entry yet, and the next line
        ' turns that into "".
        FuriganaLastText.TryGetValue(box, Before)
        If Before Is Nothing Then Before = ""
        ' Skips the prefix shared with the previous text. From "やま" to "やまだ", n becomes 2 and only
        ' "だ" is converted. From "やまだ" to "やまな", only "な" is converted. If the text only got
        ' shorter, nothing remains and "" is returned.
        Do While n < Before.Length AndAlso n < Typed.Length AndAlso Before(n) = Typed(n)
            n = n + 1
        Loop
        Typed = Typed.Substring(n)
        FuriganaLastText(box) = box.Text

        For Each c As Char In Typed
            ' Adding &H60 moves hiragana onto katakana, so ぁ (U+3041) becomes ァ (U+30A1) and ゔ
            ' becomes ヴ. This lets a single ZenKana lookup serve both scripts.
            If c >= "ぁ"c AndAlso c <= "ゔ"c Then c = ChrW(AscW(c) + &H60)
            Dim k As Integer = ZenKana.IndexOf(c)
            If k >= 0 Then
                Result.Append(HanKana(k))
            ElseIf c >= ChrW(&HFF66) AndAlso c <= ChrW(&HFF9F) Then
                Result.Append(c)
            End If
        Next
        Return Result.ToString
    End Function
#End Region

End Module
