''' <summary>
''' Runs the data check for a whole plan as one shared object. データ検査 first clears the previous
''' results, then calls each screen's or calculator's own check in a fixed order and gathers their
''' error texts in iSB検査, which P_ErrMsg returns. A failing plan-overview check ends the run at
''' once. Any later failure only adds its message and sets P_検査結果 to False, and the remaining checks
''' still run. The P_ properties hold settings, cost totals and row counts, and other code such as
''' cls事業費計算.事業費取得 writes into them.
''' </summary>
Public Class clsデータ検査
    ''' <summary>
    ''' Emptied at the start of each run and counted at the end, so the row counts reflect only
    ''' tables filled during the current run.
    ''' </summary>
    Public 検査DS As New RendarenDS
    Public iSB検査 As New clsStringBuilder     'SBからフィールドに変更 2010/08/20

    Public Property P_還付消費税() As Integer
    Public Property P_事業税計算() As Boolean
    Public Property P_消費税計算() As Boolean
    Public Property P_消費税_原則課税() As Boolean
    Public Property P_経常利益累計計算() As Boolean
    Public Property P_剰余金累計計算() As Boolean
    Public Property P_稼働率表示() As Boolean
    Public Property P_法人税率設定値使用() As Boolean
    Public Property P_敷金個別表示() As Boolean
    Public Property P_長期借入個別表示() As Boolean
    Public Property P_不定期_営業外収入個別表示() As Boolean
    Public Property P_不定期_営業外支出個別表示() As Boolean
    Public Property P_その他課税所得個別表示() As Boolean
    Public Property P_手元資金個別表示() As Boolean
    Public Property P_検査結果() As Boolean
    Public Property P_施主区分() As String
    Public Property P_計算年数() As Integer
    Public Property P_法人税率() As Double
    Public Property P_法人住民税率() As Double
    Public Property P_消費税区分() As String
    Public Property P_消費税率() As Double
    Public Property P_消費税計算式() As Double
    Public Property P_みなし仕入率() As Double
    Public Property P_個人繰越欠損期間() As Integer
    Public Property P_法人繰越欠損期間() As Integer
    Public Property P_短期預金利息() As Double
    Public Property P_短期借入利息() As Double
    Public Property P_土地取得費等() As Integer
    Public Property P_直接工事費() As Integer
    Public Property P_間接工事費() As Integer
    Public Property P_その他() As Integer
    Public Property P_事業費合計() As Integer
    Public Property P_自己資金数() As Integer
    Public Property P_敷金数() As Integer
    Public Property P_建設協力金数() As Integer
    Public Property P_長期借入金数() As Integer
    Public Property P_営業収入数() As Integer
    Public Property P_営業支出数() As Integer
    Public Property P_不定期_営業収入数() As Integer
    Public Property P_不定期_営業支出数() As Integer
    Public Property P_不定期_営業外収入数() As Integer
    Public Property P_不定期_営業外支出数() As Integer
    Public Property P_不定期_その他課税所得数() As Integer
    Public Property P_不定期_手持資金数() As Integer
    Public Property P_租税公課数() As Integer
    Public Property P_減価償却数() As Integer
    Public Property P_ErrMsg() As String
        Get
            Return iSB検査.ToString
        End Get
        Set(ByVal value As String)
            ' Assigning a value goes through the same Conc call the checks use to add their
            ' messages, rather than replacing the collected text.
            iSB検査.Conc(value, False)
        End Set
    End Property
    ''' <summary>
    ''' Created once when the type is first used. Because the constructor below is private,
    ''' GetInstance is the only way to reach an instance from outside the class.
    ''' </summary>
    Private Shared m_データ検査 As New clsデータ検査

    Private Sub New()
    End Sub

    Public Shared Function GetInstance() As clsデータ検査
        Return m_データ検査
    End Function
    Public Function データ検査() As Boolean
        Try
            'エラーメッセージの初期化
            データクリア()
            ' Emptied first, so P_ErrMsg never returns an earlier check's messages. The overview error
            ' goes only to the status line.
            iSB検査.Reset(100)
            検査DS.Clear()
            ' Only this failure returns immediately. Its message goes to the status line instead
            ' of iSB検査, and none of the later checks run.
            If G_frm計画概要.データ検査() = False Then
                StatusMessage(G_frm計画概要.P_エラーMSG.ToString, MessageBoxIcon.Error)
                P_検査結果 = False
                Return P_検査結果
            Else
                P_検査結果 = True
            End If

            '事業費点検.txt「Public Function 事業費点検()」
            If G_frm事業費.データ検査() = False Then
                ' The form performed the check, but the message text is read from cls事業費計算's
                ' shared instance.
                iSB検査.Conc(cls事業費計算.GetInstance.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If

            '資金計画.txt「Public Function 借入金点検()」
            If cls事業資金計算.GetInstance.データ検査() = False Then
                iSB検査.Conc(cls事業資金計算.GetInstance.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If

            '営業収支.txt
            Dim clsEigyou As New cls営業収支計算
            '営業収支.txt「Public Function 営業収入点検()」
            clsEigyou.SetForm(G_frm営業収入)
            ' One cls営業収支計算 object serves three forms. Each SetForm must come before its データ検査
            ' call, and the message must be read before the next SetForm switches the form.
            If clsEigyou.データ検査() = False Then
                iSB検査.Conc(clsEigyou.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If
            '営業収支.txt「Public Function 営業支出点検()」
            clsEigyou.SetForm(G_frm営業支出)
            If clsEigyou.データ検査() = False Then
                iSB検査.Conc(clsEigyou.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If
            '税金.txt「Public Function 租税公課点検()」
            clsEigyou.SetForm(G_frm租税公課)
            If clsEigyou.データ検査() = False Then
                iSB検査.Conc(clsEigyou.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If

            '不定期収支.txt「Public Function 不定期収支点検()」
            If G_frm不定期収支.データ検査() = False Then
                iSB検査.Conc(G_frm不定期収支.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If

            '減価償却点検.txt「Public Function 減価償却点検()」
            If cls減価償却計算.GetInstance.データ検査() = False Then
                iSB検査.Conc(cls減価償却計算.GetInstance.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If
            '減価償却点検.txtここまで

            '稼働率・年間売上高点検.txt「Public Function 稼働率・年間売上高点検()」
            If G_frm稼働率等.データ検査() = False Then
                iSB検査.Conc(G_frm稼働率等.P_エラーMSG.ToString, False)
                P_検査結果 = False
            End If
            '稼働率・年間売上高点検.txtここまで

            If P_検査結果 = True Then
                '設定されているデータの数
                P_自己資金数 = 検査DS.tbl自己資金.Rows.Count
                ' These counts are filled only when every check passed. After any failure they
                ' keep the zero set by データクリア.
                P_敷金数 = 検査DS.tbl敷金保証金.Rows.Count
                P_建設協力金数 = 検査DS.tbl建設協力金.Rows.Count
                P_長期借入金数 = 検査DS.tbl長期借入金.Rows.Count
                P_営業収入数 = 検査DS.tbl営業収入.Rows.Count
                P_営業支出数 = 検査DS.tbl営業支出.Rows.Count
                ' The code returned by GetCd is concatenated into a DataTable.Select filter. The
                ' count is therefore the number of rows whose 不定期収支区分 equals that code; with a
                ' code of 3, for example, the filter is "不定期収支区分=3".
                P_不定期_営業収入数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業収入")).Count
                P_不定期_営業支出数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業支出")).Count
                P_不定期_営業外収入数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業外収入")).Count
                P_不定期_営業外支出数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "不定期_営業外支出")).Count
                P_不定期_その他課税所得数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "その他課税所得")).Count
                P_不定期_手持資金数 = 検査DS.tbl不定期収支.Select("不定期収支区分=" & GetCd(PF.不定期収支区分, "手元資金")).Count
                P_租税公課数 = 検査DS.tbl税金.Rows.Count
                P_減価償却数 = 検査DS.tbl減価償却.Rows.Count
            End If
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
            ' Any exception from any check ends up here. The remaining checks and counts are
            ' skipped, and SystemAbortEx receives the message.
            SystemAbortEx(G_frmMain, "clsデータ検査 : データ検査 : " & ex.Message)
        End Try
        ' After an exception, this returns whatever P_検査結果 held when the exception was thrown.
        Return P_検査結果
    End Function
    Public Sub データクリア()
        P_事業税計算 = False
        P_消費税計算 = False
        P_消費税_原則課税 = False
        P_経常利益累計計算 = False
        P_剰余金累計計算 = False
        P_稼働率表示 = False
        P_法人税率設定値使用 = False
        P_敷金個別表示 = False
        P_長期借入個別表示 = False
        P_不定期_営業外収入個別表示 = False
        P_不定期_営業外支出個別表示 = False
        P_その他課税所得個別表示 = False
        P_手元資金個別表示 = False
        P_検査結果 = False
        ' Defaults restored before every run: owner type 個人, consumption-tax type 原則課税, and every
        ' flag, rate, amount and count set to False or zero.
        P_施主区分 = "個人"
        P_計算年数 = 0
        P_短期預金利息 = 0
        P_短期借入利息 = 0
        P_法人税率 = 0
        P_法人住民税率 = 0
        P_消費税区分 = "原則課税"
        P_消費税率 = 0
        P_還付消費税 = 0
        P_みなし仕入率 = 0
        P_土地取得費等 = 0
        P_直接工事費 = 0
        P_間接工事費 = 0
        P_還付消費税 = 0
        P_その他 = 0
        P_事業費合計 = 0
        P_自己資金数 = 0
        P_敷金数 = 0
        P_建設協力金数 = 0
        P_長期借入金数 = 0
        P_営業収入数 = 0
        P_営業支出数 = 0
        P_不定期_営業収入数 = 0
        P_不定期_営業支出数 = 0
        P_不定期_営業外収入数 = 0
        P_不定期_営業外支出数 = 0
        P_不定期_その他課税所得数 = 0
        P_不定期_手持資金数 = 0
        P_租税公課数 = 0
        P_減価償却数 = 0
    End Sub
End Class
