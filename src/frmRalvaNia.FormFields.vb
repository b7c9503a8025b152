Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    '各タブのフォームの大きさ
    Private ScCurFormH, ScCurFormW As Integer
    Private MbCurFormH, MbCurFormW As Integer
    Private StCurFormH, StCurFormW As Integer
    Private CiCurFormH, CiCurFormW As Integer
    Private FormTitleHeight As Integer          'タイトルバーの高さ
    Private FormWidthOfst As Integer            '枠の幅
    Private OrgPnlPageMoveLeft As Integer
    Private ScPageLimitRight As Integer

    'スコアカード
    Private ScRirekiMemoBothFlag As Boolean     '履歴とメモを並べて表示
    Private ScCurConditionVisible As Boolean
    Private ScCurDgrdPlayN As Integer
    Private SoftKeyEnMode As Integer            '0:キーボードなし 1:表示 2:常時表示
    Private btnSoftKB() As Button
    ''' <summary>
    ''' Declared with upper bound 7, so the array has eight slots, indexes 0 to 7, and each slot is
    ''' Nothing until a TextBoxArrayOnPanel is assigned to it.
    ''' </summary>
    Private txtDtSum(7) As TextBoxArrayOnPanel   'ディテール行ごとの集計 3 個
    Private txtDtLbl As TextBoxArrayOnPanel
    Private CoPlayerSelN As Integer

    'データ
    Private BackUpDirName As String
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so it can be compared or concatenated before
    ''' anything is assigned.
    ''' </summary>
    Private NewCurCompeName As String = ""
    Private GolfCourseUpdateFiles As String = ""
    Private EndByEndTag As Boolean
    Private InitTables() As String = {"T_Init"}
    Private FuriganaCnvFlag As Boolean
    Private OldAndNewClubNameArr() As OldAndNewClubName

    'メンバー住所録の列
    Private MbAdxColName() As String = {"Name", "Furigana", "MeiboOpt5", "BirthDate", "JGAHdcp", "CmpHdcp", _
        "MobTel", "HomeTel", "WorkTel", "MobMail", "YuubinNo", "Address", "Company", "Fax", "Note"}
    ''' <summary>
    ''' Header captions for the address-book columns, paired by index with MbAdxColName. Both arrays
    ''' hold 15 entries, so an entry added to one needs its partner at the same position in the
    ''' other.
    ''' </summary>
    Private MbAdxHeaderName() As String = {"氏名", "フリガナ", "性別", "生年月日", "JGAHDCP", "コンペHDCP", _
        "携帯電話", "自宅電話", "勤務先電話", "携帯メール", "郵便番号", "住所", "会社名", "FAX", "備考"}

    '統計
    Private Const AllTimeStr As String = "全期間"
    ''' <summary>
    ''' Until assigned, both dates hold the default Date value, midnight of 1 January of year 1.
    ''' </summary>
    Private StScoreStartDate, StScoreEndDate As Date
    Private StPar3Avg, StPar4Avg, StPar5Avg As String
    Private StAvrgScr() As Single
    Private StaticsBestScr, StaticsWorstScr, StaticsBestPut, StaticsWorstPut As Integer
    Private StaticsBestRow, StaticsWorstRow As Integer
    Private StAllowComboChangeEvent As Boolean
    Private StAllowAsgComboChangeEvent As Boolean

    '印刷・CSV
    Private TitlePrintDgrd As String = ""
    Private CsvDfltFileName As String = ""
    Private dgrdToPrint As DataGrid
    Private iPrintDgrdPage As Integer

End Class
