' Copies the settings of the competition whose ID is PlayInfoCurrentID from the T_CompeParam table
' of the form's dataset into the fields of PeriaParam. When no row matches, it hands off to
' InitCompeParam and returns without reading any column. Each column that holds a value overwrites
' its PeriaParam field. Most DBNull columns leave the earlier field value in place, so settings
' loaded before can survive. Three options instead fall back to fixed defaults.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmRalvaNia
	Inherits System.Windows.Forms.Form
    Private Sub ScReadCompeParam()
        'コンペ情報を読み込む
        '   引数　なし　（対象となるコンペIDは PlayInfoCurrentID)
        '   戻り値　　 なし (PeriaParamの値を設定）

        Dim row_T_CompeParam As DataRow
        Dim Ix As Integer
        Dim rowname As String
        With Me.DsRalvaNia1.T_CompeParam
            ' Rows.Find searches by the table's primary key, so T_CompeParam must have one
            ' defined, or Find throws MissingPrimaryKeyException.
            row_T_CompeParam = .Rows.Find(PlayInfoCurrentID)
            If row_T_CompeParam Is Nothing = True Then
                '該当するコンペIDがテーブルに登録されていない場合
                InitCompeParam()
                Exit Sub
            End If
            ' Reads the eighteen columns H0 to H17 into HdcpHall(0) to HdcpHall(17); for example,
            ' Ix = 5 reads column "H5". A DBNull column leaves that element unchanged.
            For Ix = 0 To 17
                rowname = "H" & CStr(Ix)
                If IsDBNull(row_T_CompeParam.Item(rowname)) = False Then
                    ' With Option Strict Off, the Object value is converted at run time, and a
                    ' value that cannot be converted throws InvalidCastException.
                    PeriaParam.HdcpHall(Ix) = row_T_CompeParam.Item(rowname)
                End If
            Next

            ' For these fields, DBNull means no assignment, so whatever PeriaParam already held
            ' stays.
            If IsDBNull(row_T_CompeParam.Item("HdcpMode")) = False Then
                PeriaParam.HdcpMode = row_T_CompeParam.Item("HdcpMode")
            End If
            If IsDBNull(row_T_CompeParam.Item("MaxHdcp")) = False Then
                PeriaParam.MaxHdcp = row_T_CompeParam.Item("MaxHdcp")
            End If
            If IsDBNull(row_T_CompeParam.Item("Priority")) = False Then
                PeriaParam.Priority = row_T_CompeParam.Item("Priority")
            End If
            If IsDBNull(row_T_CompeParam.Item("PeriPar")) = False Then
                PeriaParam.PeriPar = row_T_CompeParam.Item("PeriPar")
            End If
            If IsDBNull(row_T_CompeParam.Item("CompeName")) = False Then
                PeriaParam.CompeName = row_T_CompeParam.Item("CompeName")
            End If
            If IsDBNull(row_T_CompeParam.Item("StrkLimit")) = False Then
                PeriaParam.StrkLimit = row_T_CompeParam.Item("StrkLimit")
            End If
            If IsDBNull(row_T_CompeParam.Item("CompeOpt1")) = False Then
                'アウトコース開始時刻
                PeriaParam.OutStartTime = row_T_CompeParam.Item("CompeOpt1")
            End If
            If IsDBNull(row_T_CompeParam.Item("CompeOpt2")) = False Then
                '開始時刻間隔　
                PeriaParam.StartTimeStep = row_T_CompeParam.Item("CompeOpt2")
            End If
            If IsDBNull(row_T_CompeParam.Item("CompeOpt3")) = False Then
                '一打目のハンディキャップを調整する
                PeriaParam.AdjustTeeHDCP = row_T_CompeParam.Item("CompeOpt3")
            Else
                PeriaParam.AdjustTeeHDCP = FALSE
            End If

            If IsDBNull(row_T_CompeParam.Item("CompeOpt4")) = False Then
                'インコース開始時刻
                PeriaParam.InStartTime = row_T_CompeParam.Item("CompeOpt4")
            End If
            If IsDBNull(row_T_CompeParam.Item("CompeOpt5")) = False Then
                '予約方式
                PeriaParam.GrpMode = row_T_CompeParam.Item("CompeOpt5")
            Else
                'デフォルト設定（何もない場合は予約なし方式）
                PeriaParam.GrpMode = 1
            End If


            If IsDBNull(row_T_CompeParam.Item("CompeOpt6")) = False Then
                '組み合わせ順
                PeriaParam.PriOrderName = row_T_CompeParam.Item("CompeOpt6")
            Else
                PeriaParam.PriOrderName = ""
            End If

        End With

    End Sub
End Class
