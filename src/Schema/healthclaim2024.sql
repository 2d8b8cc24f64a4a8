-- 2024 fee rows of exam_healthclaim that CostModule reads through ExamHealthClaimRepository.FindOne(gubun, code).
-- ExamHealthClaimRepository.InsertQuery("20240101") runs this file; INSERT IGNORE with the table's unique key
-- (hc_ymd, hc_gubun, hc_code) keeps each row once however often it runs.
-- Each comment line names the pair's use in CostModule. NOT FOUND marks an amount that could not be looked up
-- in the published 2024 fee schedule: the row holds 0 until the amount is entered (frmHealthClaim lists these rows).
INSERT IGNORE INTO exam_healthclaim (hc_ymd, hc_gubun, hc_code, hc_kumak) VALUES
-- A 1-1: 일반검진: 매번 청구 (CommonClaimGeneral/GenarlClaimHoliDay). NOT FOUND, amount 0
('20240101', 'A', '1-1', 0),
-- A 1-2: 일반검진: 검진일이 GhRepository에 없을 때 추가. NOT FOUND, amount 0
('20240101', 'A', '1-2', 0),
-- A 1-3: 일반검진: J_Pwd = 1 (장애인) 일 때 추가. NOT FOUND, amount 0
('20240101', 'A', '1-3', 0),
-- A 2-1: 흉부방사선: F_Shotgubun <> 5 일 때 기본. NOT FOUND, amount 0
('20240101', 'A', '2-1', 0),
-- A 2-2: 흉부방사선: F_Shotgubun = 1 일 때 추가. NOT FOUND, amount 0
('20240101', 'A', '2-2', 0),
-- A 2-3: 흉부방사선: F_Shotgubun = 2 일 때 추가. NOT FOUND, amount 0
('20240101', 'A', '2-3', 0),
-- A 2-4: 흉부방사선: F_Shotgubun = 4 일 때 추가. NOT FOUND, amount 0
('20240101', 'A', '2-4', 0),
-- A 3-1: 요검사(요단백). NOT FOUND, amount 0
('20240101', 'A', '3-1', 0),
-- A 4-1: 혈색소. NOT FOUND, amount 0
('20240101', 'A', '4-1', 0),
-- A 4-2: 공복혈당. NOT FOUND, amount 0
('20240101', 'A', '4-2', 0),
-- A 4-3: AST. NOT FOUND, amount 0
('20240101', 'A', '4-3', 0),
-- A 4-4: ALT. NOT FOUND, amount 0
('20240101', 'A', '4-4', 0),
-- A 4-5: 감마지티피. NOT FOUND, amount 0
('20240101', 'A', '4-5', 0),
-- A 4-6: 혈청크레아티닌. NOT FOUND, amount 0
('20240101', 'A', '4-6', 0),
-- B 1: 이상지질혈증. NOT FOUND, amount 0
('20240101', 'B', '1', 0),
-- B 2-1: B형간염 검사유형 1. NOT FOUND, amount 0
('20240101', 'B', '2-1', 0),
-- B 2-2: B형간염 검사유형 2. NOT FOUND, amount 0
('20240101', 'B', '2-2', 0),
-- B 2-3: B형간염 검사유형 3. NOT FOUND, amount 0
('20240101', 'B', '2-3', 0),
-- B 2-4: B형간염 항체 검사유형 1. NOT FOUND, amount 0
('20240101', 'B', '2-4', 0),
-- B 2-5: B형간염 항체 검사유형 2. NOT FOUND, amount 0
('20240101', 'B', '2-5', 0),
-- B 2-6: B형간염 항체 검사유형 3. NOT FOUND, amount 0
('20240101', 'B', '2-6', 0),
-- B 3-1: 골밀도 검사방법 1. NOT FOUND, amount 0
('20240101', 'B', '3-1', 0),
-- B 3-2: 골밀도 검사방법 2. NOT FOUND, amount 0
('20240101', 'B', '3-2', 0),
-- B 3-3: 골밀도 검사방법 3. NOT FOUND, amount 0
('20240101', 'B', '3-3', 0),
-- B 3-4: 골밀도 검사방법 4. NOT FOUND, amount 0
('20240101', 'B', '3-4', 0),
-- B 3-5: 골밀도 검사방법 5. NOT FOUND, amount 0
('20240101', 'B', '3-5', 0),
-- B 4: 인지기능장애검사. NOT FOUND, amount 0
('20240101', 'B', '4', 0),
-- B 5: 정신건강검사(우울증). NOT FOUND, amount 0
('20240101', 'B', '5', 0),
-- B 6-1: 생활습관 행동조절: 첫 항목. NOT FOUND, amount 0
('20240101', 'B', '6-1', 0),
-- B 6-2: 생활습관 행동조절: 둘째 항목부터 한 항목당. NOT FOUND, amount 0
('20240101', 'B', '6-2', 0),
-- B 7: 노인신체기능검사. NOT FOUND, amount 0
('20240101', 'B', '7', 0),
-- C 1-1: 생애 일반검진: 매번 청구 (LifeGenarlClaimHoliDay). NOT FOUND, amount 0
('20240101', 'C', '1-1', 0),
-- C 1-2: 생애 일반검진: 검진일이 GhRepository에 없을 때 추가. NOT FOUND, amount 0
('20240101', 'C', '1-2', 0),
-- C 2-1: 생애: 골밀도 검사방법 1. NOT FOUND, amount 0
('20240101', 'C', '2-1', 0),
-- C 2-2: 생애: 골밀도 검사방법 2. NOT FOUND, amount 0
('20240101', 'C', '2-2', 0),
-- C 2-3: 생애: 골밀도 검사방법 3. NOT FOUND, amount 0
('20240101', 'C', '2-3', 0),
-- C 2-4: 생애: 골밀도 검사방법 4. NOT FOUND, amount 0
('20240101', 'C', '2-4', 0),
-- C 2-5: 생애: 골밀도 검사방법 5. NOT FOUND, amount 0
('20240101', 'C', '2-5', 0),
-- C 3: 생애: 인지기능장애검사. NOT FOUND, amount 0
('20240101', 'C', '3', 0),
-- C 4: 생애: 정신건강검사(우울증). NOT FOUND, amount 0
('20240101', 'C', '4', 0),
-- C 5-1: 생애: 생활습관 행동조절 첫 항목. NOT FOUND, amount 0
('20240101', 'C', '5-1', 0),
-- C 5-2: 생애: 생활습관 행동조절 둘째 항목부터 한 항목당. NOT FOUND, amount 0
('20240101', 'C', '5-2', 0),
-- C 6: 생애: 노인신체기능검사. NOT FOUND, amount 0
('20240101', 'C', '6', 0),
-- D 1-1: 암검진: 매번 청구 (CancerClaimHoliDay). NOT FOUND, amount 0
('20240101', 'D', '1-1', 0),
-- D 1-2: 암검진: 검진일이 GhRepository에 없을 때 추가. NOT FOUND, amount 0
('20240101', 'D', '1-2', 0),
-- D 1-3: 암검진: Pwd = 1 (장애인) 일 때 추가. NOT FOUND, amount 0
('20240101', 'D', '1-3', 0),
-- D1 1-1: 위암 위장조영: 검사방법이 있을 때. NOT FOUND, amount 0
('20240101', 'D1', '1-1', 0),
-- D1 1-3: 위암 위장조영: 검사방법 3 일 때 추가. NOT FOUND, amount 0
('20240101', 'D1', '1-3', 0),
-- D1 1-4: 위암 위장조영: 조영 1 일 때. NOT FOUND, amount 0
('20240101', 'D1', '1-4', 0),
-- D1 1-5: 위암 위장조영: 조영 2 일 때. NOT FOUND, amount 0
('20240101', 'D1', '1-5', 0),
-- D1 1-6: 위암 위장조영: 매번 청구. NOT FOUND, amount 0
('20240101', 'D1', '1-6', 0),
-- D1 2: 위암 위내시경. NOT FOUND, amount 0
('20240101', 'D1', '2', 0),
-- D1 3-1: 위내시경 조직검사. NOT FOUND, amount 0
('20240101', 'D1', '3-1', 0),
-- D1 3-2: 위내시경 조직검사: Reusable 값이 있고 9가 아닐 때. NOT FOUND, amount 0
('20240101', 'D1', '3-2', 0),
-- D1 3-3: 위내시경 조직검사: 조직검사 시 추가. NOT FOUND, amount 0
('20240101', 'D1', '3-3', 0),
-- D2 1-1: 대장암 분변잠혈: 검사방법 1. NOT FOUND, amount 0
('20240101', 'D2', '1-1', 0),
-- D2 1-2: 대장암 분변잠혈: 검사방법 2. NOT FOUND, amount 0
('20240101', 'D2', '1-2', 0),
-- D2 2-1: 대장내시경. NOT FOUND, amount 0
('20240101', 'D2', '2-1', 0),
-- D2 2-2: 대장내시경: Materials 1. NOT FOUND, amount 0
('20240101', 'D2', '2-2', 0),
-- D2 2-3: 대장내시경: Materials 2. NOT FOUND, amount 0
('20240101', 'D2', '2-3', 0),
-- D2 2-4: 대장내시경: Materials 3. NOT FOUND, amount 0
('20240101', 'D2', '2-4', 0),
-- D2 2-5: 대장내시경: Materials 4. NOT FOUND, amount 0
('20240101', 'D2', '2-5', 0),
-- D2 2-6: 대장내시경: Materials 5. NOT FOUND, amount 0
('20240101', 'D2', '2-6', 0),
-- D2 2-7: 대장내시경: 매번 청구. NOT FOUND, amount 0
('20240101', 'D2', '2-7', 0),
-- D3 1-1: 유방암: 촬영부위 2 또는 3. NOT FOUND, amount 0
('20240101', 'D3', '1-1', 0),
-- D3 1-2: 유방암: 촬영부위 1. NOT FOUND, amount 0
('20240101', 'D3', '1-2', 0),
-- D3 1-3: 유방암: 촬영부위 2 또는 3 (1-1과 함께). NOT FOUND, amount 0
('20240101', 'D3', '1-3', 0),
-- D3 1-4: 유방암: 촬영부위 1 (1-2와 함께). NOT FOUND, amount 0
('20240101', 'D3', '1-4', 0),
-- D3 1-5: 유방암: 검사방법 3 일 때 추가. NOT FOUND, amount 0
('20240101', 'D3', '1-5', 0),
-- D4 1-1: 간암 간초음파. NOT FOUND, amount 0
('20240101', 'D4', '1-1', 0),
-- D4 1-2: 간암 혈청알파태아단백: AFP 1. NOT FOUND, amount 0
('20240101', 'D4', '1-2', 0),
-- D4 1-3: 간암 혈청알파태아단백: AFP 2. NOT FOUND, amount 0
('20240101', 'D4', '1-3', 0),
-- D4 1-4: 간암 혈청알파태아단백: AFP 3. NOT FOUND, amount 0
('20240101', 'D4', '1-4', 0),
-- D5 1-1: 자궁경부암 자궁경부세포검사. NOT FOUND, amount 0
('20240101', 'D5', '1-1', 0),
-- D7 1-1: 폐암 저선량 흉부CT. NOT FOUND, amount 0
('20240101', 'D7', '1-1', 0),
-- D7 2-1: 폐암: 사후결과상담일자가 있을 때. NOT FOUND, amount 0
('20240101', 'D7', '2-1', 0);
