Partial Public Class PCDatas
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Recomputes every row's E-prefixed stat columns and Range from its base stats, equipment
    ''' slots and effect names, writing into the given table's rows in place. The reference rows
    ''' come from m_PCDatas.ApdData and m_PCDatas.ERevData. With IsLimitGift it first rewrites
    ''' GiftList, spreading gifts between the enemy side named in EnemyList and the other side.
    ''' IsGift turns on the gift passes. A failure midway leaves the rows processed so far already
    ''' changed.
    ''' </summary>
    Public Sub CalcEq(ByRef tmpPCData As PCDatas.PCDataDataTable, Optional ByVal IsGift As Boolean = False, Optional ByVal IsLimitGift As Boolean = False, Optional ByVal EnemyList As String = "")
        Try
            ' The eight stat names. Each has an E-prefixed column that holds the computed value,
            ' and the same names are looked up as columns of ERevData.
            Dim t_Records As New List(Of String)
            t_Records.Add("STR")
            t_Records.Add("INT")
            t_Records.Add("VIT")
            t_Records.Add("MND")
            t_Records.Add("TEC")
            t_Records.Add("AGI")
            t_Records.Add("MHP")
            t_Records.Add("MSP")
            ' Slot prefixes. Every slot has a Knd-suffixed column naming its kind, and Wpn, Grd
            ' and Acc also get a capped C-prefixed copy below.
            Dim t_Kinds As New List(Of String)
            t_Kinds.Add("Wpn")
            t_Kinds.Add("Grd")
            t_Kinds.Add("Acc")
            t_Kinds.Add("Spc")
            ' Eno values listed in EnemyList, comma-separated. A row whose Eno is listed is on the
            ' enemy side, and every other row is on the other side.
            Dim t_Enemys As New List(Of String)
            If IsLimitGift = True Then
                For Each eStr As String In EnemyList.Split(","c)
                    t_Enemys.Add(eStr)
                Next

                ' A row without a gift list gives and takes gifts as one with an empty list.
                For Each t_Row As PCDatas.PCDataRow In tmpPCData.Select("GiftList IS NULL")
                    ' The empty strings are written back into the table, so later passes see these
                    ' rows as having a list. The Split in the limited pass near the end relies on
                    ' this.
                    t_Row.GiftList = ""
                Next
                For Each t_Row As PCDatas.PCDataRow In tmpPCData
                    Dim t_LimitFlg As Boolean = False
                    If t_Enemys.Contains(t_Row.Eno) = True Then
                        t_LimitFlg = True
                    End If
                    ' Split runs once on the list as it stands, so entries this loop adds to a
                    ' GiftList are not visited again in this pass.
                    For Each t_Gift As String In t_Row.GiftList.Split("/"c)
                        ' A gift marked Enemy leaves its giver: "name/" is removed from the
                        ' giver's list and "name(o)/" is appended to rows on the other side.
                        ' Example: with EnemyList "3,4", if row 1 holds "A/" and A is an Enemy
                        ' gift, row 1 loses "A/" and rows 3 and 4 gain "A(o)/".
                        For Each t_ApdRow As PCDatas.ApdDataRow In m_PCDatas.ApdData.Select(String.Format("Name='{0}' AND Enemy='True'", t_Gift))
                            t_Row.GiftList = t_Row.GiftList.Replace(t_Gift & "/", "")
                            '@@@@@敵限定 人型や対象が複数にも対応していないです
                            For Each t_EnemyRows As PCDatas.PCDataRow In tmpPCData
                                ' The giver's side picks the receivers: an enemy giver reaches
                                ' only non-enemy rows, and a non-enemy giver reaches only enemy
                                ' rows.
                                If t_LimitFlg = True Then
                                    If t_Enemys.Contains(t_EnemyRows.Eno) = True Then Continue For
                                Else
                                    If t_Enemys.Contains(t_EnemyRows.Eno) = False Then Continue For
                                End If
                                t_EnemyRows.GiftList &= t_Gift & "(o)/"
                            Next

                        Next
                        ' A gift marked All goes to the other rows on the giver's own side, and
                        ' the giver keeps it, marked "(o)".
                        For Each t_ApdRow As PCDatas.ApdDataRow In m_PCDatas.ApdData.Select(String.Format("Name='{0}' AND All='True'", t_Gift))
                            For Each t_EnemyRows As PCDatas.PCDataRow In tmpPCData.Select(String.Format("Eno<>'{0}'", t_Row.Eno))
                                ' The Replace sits inside the loop, so the giver's entry is marked
                                ' only when at least one other row exists. Once "name(o)/" is
                                ' written it no longer contains "name/", so later rounds leave it
                                ' unchanged.
                                t_Row.GiftList = t_Row.GiftList.Replace(t_Gift & "/", t_Gift & "(o)/")
                                ' This is the opposite filter to the Enemy case: receivers are
                                ' rows on the giver's side.
                                If t_LimitFlg = True Then
                                    If t_Enemys.Contains(t_EnemyRows.Eno) = False Then Continue For
                                Else
                                    If t_Enemys.Contains(t_EnemyRows.Eno) = True Then Continue For
                                End If
                                ' Placement follows Eno order: a receiver with a higher Eno than
                                ' the giver gets the entry at the front, and one with a lower Eno
                                ' gets it at the end. Example: if giver 5 holds All gift B and
                                ' rows 8 and 3 share its side, row 8 becomes "B(o)/" plus its
                                ' list, and row 3 becomes its list plus "B(o)/".
                                If t_Row.Eno < t_EnemyRows.Eno Then
                                    t_EnemyRows.GiftList = t_Gift & "(o)/" & t_EnemyRows.GiftList
                                Else
                                    t_EnemyRows.GiftList &= t_Gift & "(o)/"
                                End If
                            Next
                        Next
                    Next
                Next
            End If
            ' Each row is computed from its own columns plus the reference tables, in this order:
            ' base copy, slot caps, slot kinds, gifts, ApdName effects, then limited gifts.
            For Each t_Row As PCDatas.PCDataRow In tmpPCData
                '最大能力値、計算用の値をコピー
                For Each t_Record As String In t_Records
                    ' Starting each E column from the base value keeps the result independent of
                    ' earlier runs. Every step below adds to or scales this copy.
                    t_Row.Item("E" & t_Record) = t_Row.Item(t_Record)
                Next
                ' Range restarts at 1 and is raised by the Range of each ERevData row matched by a
                ' slot kind.
                t_Row.Range = 1 '趙装×[5]＋禍装×[6]＋繋禍×[7]＋握牙×[8]＋聖融×[9]＋死闇×[10]＋灼獄×[11]＋禍厄[12]＋希魂×[13]]

                ' The cap for each slot is floor(MaxEmbLv × 5 + Exp^1.6). Example: MaxEmbLv 10 and
                ' WExp 20 give 50 + 120.68 = 170.68, so the cap is 170.
                Dim t_MaxWpnRev As String = CStr(Math.Floor((Val(t_Row.MaxEmbLv) * 5) + (Val(t_Row.WExp) ^ (16 / 10))))
                Dim t_MaxGrdRev As String = CStr(Math.Floor((Val(t_Row.MaxEmbLv) * 5) + (Val(t_Row.GExp) ^ (16 / 10))))
                Dim t_MaxAccRev As String = CStr(Math.Floor((Val(t_Row.MaxEmbLv) * 5) + (Val(t_Row.AExp) ^ (16 / 10))))
                '現在の装飾の最大値を制限
                If t_Row.IsWpnNull = True Then
                    t_Row.Item("CWpn") = 0
                Else
                    ' CWpn takes the lower of Wpn and the cap, compared numerically through Val.
                    ' Against a cap of 170, a Wpn of 200 stores 170 and a Wpn of 120 is kept. A
                    ' null slot stores 0.
                    t_Row.Item("CWpn") = IIf(Val(t_Row.Item("Wpn")) > Val(t_MaxWpnRev), t_MaxWpnRev, t_Row.Item("Wpn"))
                End If
                If t_Row.IsGrdNull = True Then
                    t_Row.Item("CGrd") = 0
                Else
                    t_Row.Item("CGrd") = IIf(Val(t_Row.Item("Grd")) > Val(t_MaxGrdRev), t_MaxGrdRev, t_Row.Item("Grd"))
                End If
                If t_Row.IsAccNull = True Then
                    t_Row.Item("CAcc") = 0
                Else
                    t_Row.Item("CAcc") = IIf(Val(t_Row.Item("Acc")) > Val(t_MaxAccRev), t_MaxAccRev, t_Row.Item("Acc"))
                End If
                '装飾
                For Each t_Kind As String In t_Kinds
                    ' A slot with no kind contributes neither stat bonuses nor Range.
                    If IsDBNull(t_Row.Item(t_Kind & "Knd")) = True Then
                        '空白の場合処理をしない
                        Continue For
                    Else
                        Dim t_ERKinds As String = CStr(t_Row.Item(t_Kind & "Knd"))
                        ' Kind "特殊" is matched whole and multiplies each rate by the slot's raw
                        ' column rather than its capped C column: E grows by Truncate(rate ×
                        ' value), and by nothing when the value is 0.
                        If t_ERKinds = "特殊" Then
                            For Each t_SpecialRevRows As PCDatas.ERevDataRow In m_PCDatas.ERevData.Select(String.Format("EName='{0}'", t_ERKinds))
                                For Each t_Record As String In t_Records
                                    If Not m_PCDatas.ERevData.Columns.Contains(t_Record) Then
                                        '補正矢印にないデータテーブルの列名は計算をしない
                                        Continue For
                                    End If
                                    If IsDBNull(t_Row.Item(t_Record)) = True Then
                                        '基本が空白の場合、計算しない
                                        Continue For
                                    ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                        '最大値が空白の場合、計算しない
                                        Continue For
                                    Else
                                        t_Row.Item("E" & t_Record) += Math.Truncate(IIf(t_Row.Item(t_Kind) = 0, 0, (t_SpecialRevRows.Item(t_Record) * (t_Row.Item(t_Kind)))))
                                    End If
                                Next
                                ' Range is added once per matched ERevData row, after all eight
                                ' stats, whatever the stat checks skipped.
                                t_Row.Range += t_SpecialRevRows.Range
                            Next
                        ElseIf t_ERKinds = "装飾" Then
                            ' Kind "装飾" is matched whole like "特殊", but it scales by the capped
                            ' value plus 100. Example: rate 0.1 with CWpn 50 adds Truncate(0.1 ×
                            ' 150) = 15. A C value of 0 adds nothing rather than 0.1 × 100.
                            For Each t_ApdRevRows As PCDatas.ERevDataRow In m_PCDatas.ERevData.Select(String.Format("EName='{0}'", t_ERKinds))
                                For Each t_Record As String In t_Records
                                    If Not m_PCDatas.ERevData.Columns.Contains(t_Record) Then
                                        '補正矢印にないデータテーブルの列名は計算をしない
                                        Continue For
                                    End If
                                    If IsDBNull(t_Row.Item(t_Record)) = True Then
                                        '基本が空白の場合、計算しない
                                        Continue For
                                    ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                        '最大値が空白の場合、計算しない
                                        Continue For
                                    Else
                                        t_Row.Item("E" & t_Record) += Math.Truncate(IIf(t_Row.Item("C" & t_Kind) = 0, 0, (t_ApdRevRows.Item(t_Record) * (t_Row.Item("C" & t_Kind) + 100))))
                                    End If
                                Next
                                t_Row.Range += t_ApdRevRows.Range
                            Next
                        Else
                            ' Any other kind is read character by character, and its first and
                            ' second characters are each looked up as an EName. A two-character
                            ' kind sums two ERevData rows and their Ranges, a one-character kind
                            ' uses one, and characters after the second are ignored. Each uses the
                            ' same (C + 100) scaling as "装飾".
                            For i As Integer = 0 To 1
                                If t_ERKinds.Length > i Then
                                    Dim t_ERKindChar As String = t_ERKinds.Chars(i)
                                    For Each t_ApdRevRows As PCDatas.ERevDataRow In m_PCDatas.ERevData.Select(String.Format("EName='{0}'", t_ERKindChar))
                                        For Each t_Record As String In t_Records
                                            If Not m_PCDatas.ERevData.Columns.Contains(t_Record) Then
                                                '補正矢印にないデータテーブルの列名は計算をしない
                                                Continue For
                                            End If
                                            If IsDBNull(t_Row.Item(t_Record)) = True Then
                                                '基本が空白の場合、計算しない
                                                Continue For
                                            ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                                '最大値が空白の場合、計算しない
                                                Continue For
                                            Else
                                                t_Row.Item("E" & t_Record) += Math.Truncate(IIf(t_Row.Item("C" & t_Kind) = 0, 0, (t_ApdRevRows.Item(t_Record) * (t_Row.Item("C" & t_Kind) + 100))))
                                            End If
                                        Next
                                        t_Row.Range += t_ApdRevRows.Range
                                    Next
                                End If
                            Next
                        End If
                    End If
                Next
                ' A per-row stack counter for each stat: the nth diminishing effect on a stat,
                ' counting n from 0, is scaled by 1/(1+n). The gift pass and the ApdName pass
                ' share it, so effects counted in one weaken those in the other. Example: three
                ' UpVal 0.2 effects on 100 give 100 × 1.2 = 120, then × 1.1 = 132, then × (1 +
                ' 0.2/3) = 140.8, before any truncation.
                Dim t_ffList As New Dictionary(Of String, Integer)

                ' This pass handles unlimited gifts only: ApdData rows with 限定 set are skipped
                ' here and applied only in the limited pass at the end. Knd lists the stats an
                ' effect touches, separated by "/".
                If IsGift = True AndAlso t_Row.IsGiftListNull = False Then
                    For Each t_GStr As String In t_Row.GiftList.Split("/"c)
                        '贈物
                        'Apddataの抽出
                        For Each t_ApdFile As ApdDataRow In m_PCDatas.ApdData.Select(String.Format("Name='{0}'", t_GStr))
                            If t_ApdFile.IsKndNull = True Then
                                Continue For
                            End If
                            Dim t_tmpArray As String() = t_ApdFile.Knd.Split("/"c)
                            '無限定効果の処理
                            If t_ApdFile.限定 = True Then
                                '限定なら飛ばす
                                Continue For
                            End If
                            For Each t_Record As String In t_tmpArray
                                If Not m_PCDatas.PCData.Columns.Contains("E" & t_Record) Then
                                    '補正矢印にないデータテーブルの列名は計算をしない
                                    Continue For
                                ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                    '最大値が空白の場合、計算しない
                                    Continue For
                                Else
                                    'かけ処理
                                    If t_GStr = "不滅" Then
                                        ' Gift "不滅" stacks with diminishing weight and is not
                                        ' truncated, so E can hold a fraction after it.
                                        If t_ffList.ContainsKey(t_Record) = False Then
                                            t_ffList.Add(t_Record, 0)
                                        End If
                                        If t_ApdFile.IsUpValNull = False Then
                                            ' UpVal is a fraction multiplied in and UpFixVal is a
                                            ' flat amount. Both shrink by the same 1/(1+n) for
                                            ' this stack, and the count rises only after both are
                                            ' applied.
                                            t_Row.Item("E" & t_Record) *= (1 + ((t_ApdFile.UpVal) * (1 / (1 + t_ffList(t_Record)))))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += (t_ApdFile.UpFixVal * (1 / (1 + t_ffList(t_Record))))
                                        End If
                                        '固定処理
                                        t_ffList(t_Record) += 1
                                    Else
                                        If t_ApdFile.IsUpValNull = False Then
                                            ' Every other gift applies at full strength, truncated
                                            ' after the multiply, and leaves the stack counter
                                            ' alone.
                                            t_Row.Item("E" & t_Record) = Math.Truncate(t_Row.Item("E" & t_Record) * (1 + (t_ApdFile.UpVal)))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += t_ApdFile.UpFixVal
                                        End If
                                    End If
                                End If
                            Next
                        Next
                    Next
                End If
                ' ApdName effects apply whether or not IsGift is set.
                For Each t_AStr As String In t_Row.ApdName.Split("/"c)
                    'Apddata抽出
                    For Each t_ApdFile As ApdDataRow In m_PCDatas.ApdData.Select(String.Format("Name='{0}'", t_AStr))
                        If t_ApdFile.IsKndNull = True Then
                            Continue For
                        End If
                        Dim t_tmpArray As String() = t_ApdFile.Knd.Split("/"c)
                        Dim t_HitFlg As Boolean = False
                        ' HitFlg is a substring test on GiftList, so a name that appears only with
                        ' "(o)", or inside a longer gift name, also counts as a hit.
                        If t_Row.IsGiftListNull = False AndAlso t_Row.GiftList.Contains(t_AStr) = True Then
                            t_HitFlg = True
                        End If

                        ' On a hit, only "不滅" uses the stack counter. Other effects apply in full,
                        ' truncated.
                        If t_HitFlg = True Then
                            ' Without IsLimitGift every 限定 effect is dropped. With it, 限定 effects
                            ' are applied here like any other.
                            If IsLimitGift = False Then
                                '敵限定付加につき、限定フラグによって除外
                                If t_ApdFile.限定 = True Then Continue For
                            End If
                            For Each t_Record As String In t_tmpArray
                                If Not m_PCDatas.PCData.Columns.Contains("E" & t_Record) Then
                                    '補正矢印にないデータテーブルの列名は計算をしない
                                    Continue For
                                ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                    '最大値が空白の場合、計算しない
                                    Continue For
                                Else
                                    'かけ処理
                                    If t_AStr = "不滅" Then
                                        If t_ffList.ContainsKey(t_Record) = False Then
                                            t_ffList.Add(t_Record, 0)
                                        End If
                                        If t_ApdFile.IsUpValNull = False Then
                                            t_Row.Item("E" & t_Record) *= (1 + ((t_ApdFile.UpVal) * (1 / (1 + t_ffList(t_Record)))))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += (t_ApdFile.UpFixVal * (1 / (1 + t_ffList(t_Record))))
                                        End If
                                        t_ffList(t_Record) += 1
                                    Else
                                        If t_ApdFile.IsUpValNull = False Then
                                            t_Row.Item("E" & t_Record) = Math.Truncate(t_Row.Item("E" & t_Record) * (1 + t_ApdFile.UpVal))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += t_ApdFile.UpFixVal
                                        End If
                                    End If
                                End If
                            Next
                        Else
                            ' For names not found in GiftList, the same 限定 rule is checked per
                            ' stat instead of per effect, with the same outcome.
                            For Each t_Record As String In t_tmpArray
                                If IsLimitGift = False Then
                                    '敵限定付加につき、限定フラグによって除外
                                    If t_ApdFile.限定 = True Then Continue For
                                End If
                                If Not m_PCDatas.PCData.Columns.Contains("E" & t_Record) Then
                                    '補正矢印にないデータテーブルの列名は計算をしない
                                    Continue For
                                ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                    '最大値が空白の場合、計算しない
                                    Continue For
                                Else
                                    ' Names containing "鉄壁" apply in full, without truncation and
                                    ' without counting toward the stack.
                                    If t_AStr.Contains("鉄壁") Then
                                        'かけ処理
                                        If t_ApdFile.IsUpValNull = False Then
                                            t_Row.Item("E" & t_Record) *= (1 + (t_ApdFile.UpVal))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += t_ApdFile.UpFixVal
                                        End If
                                    Else
                                        'かけ処理
                                        If t_ffList.ContainsKey(t_Record) = False Then
                                            t_ffList.Add(t_Record, 0)
                                        End If
                                        If t_ApdFile.IsUpValNull = False Then
                                            ' All other names stack with diminishing weight. Here
                                            ' both the multiply and the flat add are truncated,
                                            ' unlike in the "不滅" branches.
                                            t_Row.Item("E" & t_Record) = Math.Truncate(t_Row.Item("E" & t_Record) * (1 + (t_ApdFile.UpVal * (1 / (1 + t_ffList(t_Record))))))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += Math.Truncate(t_ApdFile.UpFixVal * (1 / (1 + t_ffList(t_Record))))
                                        End If
                                        t_ffList(t_Record) += 1
                                    End If
                                End If
                            Next
                        End If
                        '付加の場合
                    Next
                Next
                ' Only the limited pass remains, so without IsGift the row is finished here.
                If IsGift = False Then Continue For
                If IsLimitGift = True Then
                    '敵限定付加の処理
                    Dim t_NotList As New Dictionary(Of String, Double())
                    ' GiftList cannot be null here, because the IsLimitGift step filled empty ones
                    ' before this loop.
                    For Each t_GStr As String In t_Row.GiftList.Split("/"c)
                        '贈物
                        For Each t_ApdFile As ApdDataRow In m_PCDatas.ApdData.Select(String.Format("Name='{0}'", t_GStr))
                            If t_ApdFile.IsKndNull = True Then
                                Continue For
                            End If
                            Dim t_tmpArray As String() = t_ApdFile.Knd.Split("/"c)
                            '限定効果の処理
                            If t_ApdFile.限定 = False Then
                                '限定でなければ飛ばす
                                Continue For
                            End If
                            '累乗増加の
                            If t_ApdFile.IsTurnNull = False AndAlso CDbl(t_ApdFile.Turn) > 0 Then
                                ' A limited effect with a positive Turn is not applied at once.
                                ' Its UpVal and Turn are merged per stat into t_NotList as {rate,
                                ' turns}, and only the merged rate is applied after all gifts.
                                ' Effects with no UpVal are not recorded, so their UpFixVal has no
                                ' effect on this path.
                                For Each t_Record As String In t_tmpArray
                                    If Not m_PCDatas.PCData.Columns.Contains("E" & t_Record) Then
                                        '補正矢印にないデータテーブルの列名は計算をしない
                                        Continue For
                                    ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                        '最大値が空白の場合、計算しない
                                        Continue For
                                    Else
                                        'たし処理
                                        '重複演算のため別に処理
                                        If t_ApdFile.IsUpValNull = False Then
                                            '処理が重複する場合
                                            If t_NotList.ContainsKey(t_Record) = True Then
                                                ' Same sign: the new effect's total, UpVal × Turn,
                                                ' is converted to turns at the existing rate,
                                                ' rounded, and added. Example: {0.1, 3} plus UpVal
                                                ' 0.2 with Turn 2 gives 3 + Round(0.4 / 0.1) = 7
                                                ' turns at rate 0.1.
                                                If t_NotList(t_Record)(0) > 0 And t_ApdFile.UpVal > 0 Or t_NotList(t_Record)(0) < 0 And t_ApdFile.UpVal < 0 Then
                                                    't_NotList(t_Record)(0) が r
                                                    'プラス×プラス又はマイナス×マイナスは単純に足す
                                                    t_NotList(t_Record)(1) += Math.Round(t_ApdFile.UpVal * CDbl(t_ApdFile.Turn) / t_NotList(t_Record)(0))
                                                ElseIf t_NotList(t_Record)(0) > 0 And t_ApdFile.UpVal < 0 Or t_NotList(t_Record)(0) < 0 And t_ApdFile.UpVal > 0 Then
                                                    'プラス×マイナス又はマイナス×プラスは高い方を反転で引き継ぐ
                                                    If Math.Round((t_ApdFile.UpVal * CDbl(t_ApdFile.Turn) + (t_NotList(t_Record)(0) * t_NotList(t_Record)(1))) / t_ApdFile.UpVal) > 0 Then
                                                        ' Opposite signs: the two totals, each rate × turns,
                                                        ' are summed. If the sum still rounds to at least
                                                        ' one turn at the new rate, the new rate replaces
                                                        ' the old one. Otherwise, the old rate keeps
                                                        ' whatever turns remain, and if neither holds the
                                                        ' entry is dropped. Example: {0.1, 3} plus UpVal
                                                        ' -0.2 with Turn 1 sums to 0.1. That is about -0.5
                                                        ' turns at -0.2, which is not positive, but it is 1
                                                        ' turn at 0.1, so the entry becomes {0.1, 1}.
                                                        t_NotList(t_Record)(1) = Math.Round((t_ApdFile.UpVal * CDbl(t_ApdFile.Turn) + (t_NotList(t_Record)(0) * t_NotList(t_Record)(1))) / t_ApdFile.UpVal) '残ターンが1以上の場合
                                                        t_NotList(t_Record)(0) = t_ApdFile.UpVal
                                                    ElseIf Math.Round(((t_NotList(t_Record)(0) * t_NotList(t_Record)(1)) + (t_ApdFile.UpVal * CDbl(t_ApdFile.Turn))) / t_NotList(t_Record)(0)) > 0 Then '残ターンが1以上の場合
                                                        t_NotList(t_Record)(1) = Math.Round(((t_NotList(t_Record)(0) * t_NotList(t_Record)(1)) + (t_ApdFile.UpVal * CDbl(t_ApdFile.Turn))) / t_NotList(t_Record)(0))
                                                    Else
                                                        '残ターンが1未満の場合、差し引いてなくなっている（0以下のデータが残る問題の回避策）
                                                        t_NotList.Remove(t_Record)
                                                    End If
                                                End If
                                            Else
                                                ' The first limited effect with a Turn on a stat
                                                ' opens its entry with its own rate and turn count.
                                                t_NotList.Add(t_Record, New Double() {t_ApdFile.UpVal, CDbl(t_ApdFile.Turn)})
                                            End If
                                        End If
                                    End If
                                Next

                            Else
                                ' Limited gifts without a positive Turn apply at once in full,
                                ' truncated, like unlimited ones.
                                For Each t_Record As String In t_tmpArray
                                    If Not m_PCDatas.PCData.Columns.Contains("E" & t_Record) Then
                                        '補正矢印にないデータテーブルの列名は計算をしない
                                        Continue For
                                    ElseIf IsDBNull(t_Row.Item("E" & t_Record)) = True Then
                                        '最大値が空白の場合、計算しない
                                        Continue For
                                    Else
                                        'かけ処理
                                        If t_ApdFile.IsUpValNull = False Then
                                            t_Row.Item("E" & t_Record) = Math.Truncate(t_Row.Item("E" & t_Record) * (1 + (t_ApdFile.UpVal)))
                                        End If
                                        'たし処理
                                        If t_ApdFile.IsUpFixValNull = False Then
                                            t_Row.Item("E" & t_Record) += t_ApdFile.UpFixVal
                                        End If
                                    End If
                                Next
                            End If
                        Next
                    Next
                    '累乗増加に関する部分
                    For Each t_Key As String In t_NotList.Keys
                        ' Only the merged rate is applied, once per stat. The turn count decides
                        ' which rate survives but does not scale the result. Example: rate 0.1 on
                        ' an E value of 250 gives Truncate(275.0) = 275.
                        t_Row.Item("E" & t_Key) = Math.Truncate(t_Row.Item("E" & t_Key) * (1 + (t_NotList(t_Key)(0))))
                    Next
                End If
            Next
        Catch ex As Exception
            ' The exception goes on to the caller, and rows updated before it stay updated.
            Throw ex
        End Try
    End Sub
End Class
