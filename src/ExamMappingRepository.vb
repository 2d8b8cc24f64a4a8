' Reads and writes exam-item mapping rows, and looks up the measured values those rows point to.
' FindKgsList supplies the candidate exam items. Each mapping row links a gubun/code pair to a
' ycode and subcode. FindOfMapping combines such a row with a patient's chart and visit date to
' fetch the stored value from monthly tables. Save and Delete record each change through SaveLog
' with the current user's ID, and Save checks for an existing row first so the logged kind fits.
Imports tallaLia.Models
Imports cspModCommon
Imports cspModCommon.modCommon

Public Class ExamMappingRepository
    ''' <summary>
    ''' 검사항목 목록 조회
    ''' </summary>
    Public Shared Function FindKgsList() As List(Of KgsModel)
        ' Formatted as yyyyMMdd so that plain string comparison against ys_jungji orders the same
        ' way as dates.
        Dim yyyyMMdd As String = Format(Date.Now, "yyyyMMdd")
        ' Only the ys_jungji test filters by the joined table. Unmatched gs rows carry a NULL
        ' ys_jungji, which fails both comparisons, so only codes with a ys row that is undated or
        ' not yet past today are returned.
        Dim sSql = $"
SELECT gs.gs_code, gs.gs_subcode, gs.gs_myung, gs.gs_submyung  
FROM {TABLE검사항목} gs
LEFT JOIN {TABLE약수가등록} ys 
ON gs.gs_code = ys.ys_code
WHERE (ys.ys_jungji = '' OR ys.ys_jungji >= '{yyyyMMdd}')
AND gs.gs_code <> ''
AND gs.gs_subcode <> ''
AND gs.gs_myung <> ''
ORDER BY gs.gs_code, gs.gs_subcode;"
        Return Query(Of KgsModel)(WSREC.DBDir, sSql)
    End Function

    ''' <summary>
    ''' 검진측정값 조회
    ''' </summary>
    Public Shared Function FindOfMapping(info As CombinedSearchKind, mp As ExamMappingModel) As String
        ' The first six characters (year and month) name the ch and la tables, so a visit is
        ' searched only in its own month's tables.
        Dim ymd6 As String = Left(info.Jupsu.Ymd, 6)
        Dim sSql As String = $"
WITH ch AS (
  SELECT ch_auto FROM ch{ymd6}
  WHERE ch_chart = @Chart 
  AND ch_ymd = @Ymd
  AND ch_gubun = '03'
  AND ch_yscode = @YCode
  AND ch_dc <> '1' 
),
la AS (
  SELECT la_chauto , la_values FROM la{ymd6}
  WHERE la_chk = '1' "
        ' The subcode filter is added only when set. Without it, any checked la row under the
        ' chart entry can match, and the first one returned is used.
        If IsEmpty(mp.SubCode) = False Then
            sSql += " AND la_subcode = @SubCode "
        End If
        sSql += " AND la_dc <> '1' 
  AND la_values <> ''
)
SELECT la.la_values FROM ch 
INNER JOIN la 
ON ch.ch_auto = la.la_chauto "
        Dim param = New With {
            .Chart = info.Injuk.Chart,
            .Ymd = info.Jupsu.Ymd,
            .YCode = mp.YCode,
            .SubCode = mp.SubCode
        }
        ' Yields the first la_values found, or Nothing when no row matches.
        Return QueryFirstOrDefault(Of String)(WSREC.DBDir, sSql, param)
    End Function

    ''' <summary>
    ''' 맵핑 목록 조회
    ''' </summary>
    Public Shared Function FindOfMappingList(gubun As String) As List(Of ExamMappingModel)
        Dim sSql = $"
SELECT * FROM {TABLE맵핑}
WHERE mp_gubun = @Gubun"
        Dim param = New With {
            .gubun = gubun
        }
        Return Query(Of ExamMappingModel)(sSql, param)
    End Function

    Public Shared Function FindByData(gubun As String, code As String) As Boolean
        Dim sSql = $"  
SELECT mp_gubun, mp_code FROM {TABLE맵핑}
WHERE mp_gubun = @Gubun
AND mp_code = @Code  "
        Dim param = New With {
            .gubun = gubun,
            .code = code
        }
        ' True means no row with this gubun and code exists.
        Return QueryFirstOrDefault(Of ExamMappingModel)(sSql, param) Is Nothing
    End Function

    ''' <summary>
    ''' 맵핑 저장
    ''' </summary>
    Public Shared Sub Save(mapping As ExamMappingModel)
        ' Checked before the REPLACE so the result reflects the table as it was before this write.
        Dim existCheck As Boolean = FindByData(mapping.Gubun, mapping.Code)
        Dim sSql = $"
REPLACE INTO {TABLE맵핑}
(mp_gubun, mp_code, mp_exam, mp_ycode, mp_subcode, mp_myung, mp_submyung) 
VALUES (@Gubun, @Code, @Exam, @YCode, @SubCode, @Myung, @SubMyung)"
        Execute(sSql, mapping)

        ' existCheck False means the row already existed, so the write is logged as Change; True
        ' means it was absent and is logged as Insert.
        If Not existCheck Then
            SaveLog(SaveLogKind.Change, TABLE맵핑, "mp_gubun", "mp_code", mapping.Gubun, mapping.Code, MUsrR.ID)
        Else
            SaveLog(SaveLogKind.Insert, TABLE맵핑, "mp_gubun", "mp_code", mapping.Gubun, mapping.Code, MUsrR.ID)
        End If
    End Sub

    ''' <summary>
    ''' 측정값 조회 오류로 인해 임시저장
    ''' </summary>
    Public Shared Sub ExamMappingBaseData01()
        ' Writes 41 rows under gubun '01' with codes '1' to '41', exam names filled and all mapped
        ' columns empty. Any existing row that collides on a unique key is replaced, so rerunning
        ' this clears those rows' ycode and subcode.
        Dim sSql = $"
REPLACE INTO {TABLE맵핑} 
(mp_gubun, mp_code, mp_exam, mp_ycode, mp_subcode, mp_myung, mp_submyung) VALUES
('01', '1', '신장', '', '', '', ''),
('01', '2', '체중', '', '', '', ''),
('01', '3', '체질량지수', '', '', '', ''),
('01', '4', '허리둘레', '', '', '', ''),
('01', '5', '시력(좌)', '', '', '', ''),
('01', '6', '시력(우)', '', '', '', ''),
('01', '7', '혈압(최고)', '', '', '', ''),
('01', '8', '혈압(최저)', '', '', '', ''),
('01', '9', '혈색소', '', '', '', ''),
('01', '10', '공복혈당', '', '', '', ''),
('01', '11', '총콜레스테롤', '', '', '', ''),
('01', '12', 'HDL-콜레스테롤', '', '', '', ''),
('01', '13', '중성지방', '', '', '', ''),
('01', '14', 'LDL-콜레스테롤', '', '', '', ''),
('01', '15', '혈청크레아티닌', '', '', '', ''),
('01', '16', 'AST(SGPT)', '', '', '', ''),
('01', '17', 'ALT(SGPT)', '', '', '', ''),
('01', '18', '감마지티피(y-GTP)', '', '', '', ''),
('01', '19', '신사구체여과율(e-GFR)', '', '', '', ''),
('01', '20', '흉부촬영구분', '', '', '', ''),
('01', '21', '흉부판독의뢰여부', '', '', '', ''),
('01', '22', '흉부판독결과', '', '', '', ''),
('01', '23', '요단백', '', '', '', ''),
('01', '24', '노인신체기능 하지기능', '', '', '', ''),
('01', '25', '노인신체기능 보행장애', '', '', '', ''),
('01', '26', '노인신체기능 평형성', '', '', '', ''),
('01', '27', '골밀도 검사의뢰여부', '', '', '', ''),
('01', '28', '골밀도 의뢰기관기호', '', '', '', ''),
('01', '29', '골밀도 검사방법', '', '', '', ''),
('01', '30', '골밀도 측정부위', '', '', '', ''),
('01', '31', '골밀도 T점수', '', '', '', ''),
('01', '32', '골밀도 검사결과', '', '', '', ''),
('01', '33', 'B형 간염표면 항원 검사유형', '', '', '', ''),
('01', '34', 'B형 간염표면 항원 검사결과', '', '', '', ''),
('01', '35', 'B형 간염표면 항원 검사수치', '', '', '', ''),
('01', '36', 'B형 간염표면 항원 기준치', '', '', '', ''),
('01', '37', 'B형 간염표면 항체 검사유형', '', '', '', ''),
('01', '38', 'B형 간염표면 항체 검사결과', '', '', '', ''),
('01', '39', 'B형 간염표면 항체 검사수치', '', '', '', ''),
('01', '40', 'B형 간염표면 항체 기준치', '', '', '', ''),
('01', '41', 'B형 간염표면 검사결과', '', '', '', '')"
        Execute(sSql)
    End Sub


    ''' <summary>
    ''' 맵핑 삭제
    ''' </summary>
    Public Shared Sub Delete(gubun As String, code As String)
        ' Logged before the DELETE runs, while the row is still present.
        SaveLog(SaveLogKind.Delete, TABLE맵핑, "mp_gubun", "mp_code", gubun, code, MUsrR.ID)
        Dim sSql = $"
DELETE FROM {TABLE맵핑}
WHERE mp_gubun = @Gubun
AND mp_code = @Code"
        Dim param = New With {
            .gubun = gubun,
            .code = code
        }
        Execute(sSql, param)
    End Sub
End Class
