''' <summary>
''' A picker dialog that lists the sub-items of one category and returns the one the user chooses.
''' The constructor stores the category key and fills a shared ordered dictionary, which maps
''' bracketed category labels to string arrays; it is filled only once per process. Load looks up
''' that key, uses it as the window title and the column header, and adds each string as a row of
''' lvSubSearch. OK, or a double-click on a row, copies the first selected row's text into
''' SelectText, sets DialogResult to OK and closes the dialog. Cancel clears SelectText, so the
''' caller should check DialogResult or test SelectText for Nothing after ShowDialog returns.
''' </summary>
Public Class CDlgSubSeach
    ''' <summary>
    ''' Shared, so every dialog instance reads the same table and it survives between dialogs. Keys
    ''' keep the order in which they were added, and each value is a String array.
    ''' </summary>
    Public Shared MyItemsStorages As New Collections.Specialized.OrderedDictionary
    ''' <summary>
    ''' The category key given to the constructor. Load reads it only once, so changing it
    ''' afterwards does not reload the list; when it is Nothing, Load leaves the list empty.
    ''' </summary>
    Dim _subMenue As String = Nothing
    Public Property subMenue() As String
        Get
            Return _subMenue
        End Get
        Set(ByVal value As String)
            _subMenue = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the dialog's result. It holds Nothing after Cancel, or after OK with no
    ''' row selected.
    ''' </summary>
    Dim selectedText As String
    ''' <summary>
    ''' The setter does not preselect a row, and both buttons overwrite this value before the dialog
    ''' closes.
    ''' </summary>
    Public Property SelectText() As String
        Get
            Return selectedText
        End Get
        Set(ByVal value As String)
            selectedText = value
        End Set
    End Property
    Public Sub FillSubData()
        ' The guard makes later dialogs reuse the filled table. OrderedDictionary.Add throws
        ' ArgumentException on a duplicate key, so refilling it would fail on the second
        ' construction.
        If MyItemsStorages.Count = 0 Then
            MyItemsStorages.Add("<운수>", {"항공화물운임", "해상화물운임", "항공여객운임", "해상여객운임", "공항체류경비", "항만체류경비", "운수조달재화", "해상운항경비", "항공운항경비", "소유권이전부 금융리스 원금상환", "소유권이전부 금융리스 이자지급", "선박 대절료", "항공기 대절료", "나용선등 임차료", "원양어선 운수조달 재화", "기타 원양어로 경비", "기타(운수)"})
            MyItemsStorages.Add("<임차료>", {"부동산임차료"})
            MyItemsStorages.Add("<수수료>", {"차관 및 증권발행 관련수수료", "은행수수료", "대리점수수료", "OFFER 수수료", "중개수수료", "기타수수료"})
            MyItemsStorages.Add("<지사경비>", {"해외지점 영업기금", "해외사무소 설치비 및 유지활동비", "국내지사 청산대금"})
            MyItemsStorages.Add("<건설용역>", {"해외건설용역활동", "국내건설용역활동"})
            MyItemsStorages.Add("<기술용역 및 특허권>", {"컴퓨터관련 기술용역대가", "기타 기술용역대가", "컴퓨터관련 특허권 등 사용료", "기타 특허권 등 사용료", "특허권 등 매입"})
            MyItemsStorages.Add("<정보통신,문화오락 마케팅>", {"통신비", "뉴스 및 정보서비스", "도서신문비", "방영권대가", "초청경비", "전시회,박람회,세미나 경비", "광고선전비 및 마케팅서비스", "기타 개인문화,오락서비스"})
            MyItemsStorages.Add("<임금>", {"외국인 비거주자 급료 및 임금", "외국인 거주자 급료 및 임금", "기타 임금 등"})
            MyItemsStorages.Add("<기타(잡용역)>", {"수입승인면제", "클레임", "상호계산", "현지금융대지급", "교포여신 대지급", "해외판매용 유류구입대금 지급", "수출계약물품 군내판매대가의 비거주자앞 지급", _
                                      "임가공료(거주자가 비거주자에게 가공무역과 관련하여 지급하는 임가공료)", "기타(잡용역)"})
            MyItemsStorages.Add("<투자수익>", {"외국인직접투자 관련배당금", "외국인직접투자 관련이자", "국내지점 결산이익금", "해외지점 결손금", "외국인증권투자 관련배당금", "외국인증권투자 관련이자", "주식매매손", "채권매매손", "중장기 외화증권(1년초과)이자 및 약정수수료", "단기 외화증권(1년이하)이자 및 약정수수료", "원화증권이자 및 약정수수료", "공공차관이자 및 약정수수료", "장기차입금(은행차입금제외)이자 및 약정수수료", "단기차입금(은행차입금제외)이자 및 약정수수료", "은행차입금이자 및 약정수수료", "리화이난스 이자", "외환대출어음 해외매각이자", "기타차입이자", _
                                         "외화예수금 이자", "본지점갑계정이자", "본지점을계정이자", "분할영수수출어음 해외매각이자", "수출대금 사전송금 이자지급", "장기(1년초과) USANCE 이자", "단기(1년이하) USANCE 이자", "장기(1년초과) D/A 이자", "단기(1년이하) D/A 이자", "내국수입 USANCE 어음 해외매각이자", "기타 수출입관련이자", "이자관련 파생금융상품 거래 손실", "기타 파생금융상품거래 관련 손실", "IMF 관련 이자 및 수수료", "기타(투자수익)"})
            MyItemsStorages.Add("<정부거래>", {"외교단경비", "국제기구 및 기관제경비", "기타(정부거래)"})
            MyItemsStorages.Add("<보험>", {"생명보험계약 보험료", "적하보험계약 보험료", "선박보험계약 보험료", "항공보험계약 보험료", "이행보험계약 보험료", "장기상해보험계약 보험료", "기타보험계약 보험료", "재보험료", "보험금", "재보험금", "기타(보험)"})
            MyItemsStorages.Add("<증여>", {"상속세 및 증여세", "기타 조세 및 공과", "조제 및 공과환급금", "정부대외원조", "기관송금", "종교기관 송금", "개인송금", "연금송금", "고정자산취득 보조금 및 자본손실 보상금 지급", "해외이주 정착비(해외이주자의 해외이주비 지급)", "이민관련 투자사업비", "재외동포 국내자산 반출(부동산 처분 대금)", _
                                             "재외동포 국내재산반출(국내원화예금,신탁계정 관련 원리금지급)", "기타(증여)"})
            MyItemsStorages.Add("<공공차관>", {"공공차관 원금상환", "물자도입용 공공차관인출 송금", "물자도입용 공공차관착수금 지급"})
            MyItemsStorages.Add("<거주자의 해외예금 및 신탁>", {"개인의 해외예금 및 신탁계정 예치", "법인의 해외예금 및 신탁계정 예치", "기관투자가의 해외예금 및 신탁계정 예치", "해외차입자금의 해외보유", "해외증권발행자금의 해외보유"})
            MyItemsStorages.Add("<거주자의 해외대출>", {"외국환은행 및 종금사의 해외장기대출", "외국환은행 및 종금사의 해외단기대출", "법인의 해외대출", "기관투자가의 해외대출"})
            MyItemsStorages.Add("<거주자의 해외차입>", {"외국환은행 및 종금사의 해외장기차입 원금상환", "민간(리스사 및 증권사 등 포함)의 해외장기차입 원금상환", "민간(리스사 및 증권사 등 포함)의 해외단기차입 원금상환", _
                                              "외국인투자기업 단기외화자금 차입 원금상환", "정유사의 해외단기차입 원금상환", "정유사의 CP 상환", "민간의 현지금융 원금상환"})
            MyItemsStorages.Add("<거주자의 차입증권 해외발행(외화 및 원화)>", {"외국환은행 및 종금사의 장기 SB,FRN 상환", "외국환은행 및 종금사의 장기 CB,BW,EB 상환", "외국환은행 및 종금사의 장기 회전금융증서 상환", "외국환은행 및 종금사의 장기 FRCD 상환", "외국환은행 종금사의 기타장기채권 상환", "외국환은행 및 종금사의 CP 등 단기채권 상환", "민간의 장기 SB,FRN 상환", _
                                                                           "민간의 장기 CB,BW,EB 상환", "민간의 장기 회전금융증서 상환", "민간의 장기 FRCD 상환", "민간의 기타장기채권 상환", "민간의 CP등 단기채권 상환"})
            MyItemsStorages.Add("<거주자의 해외직접투자>", {"외국환은행 및 종금사의 현지법인투자", "금융보험업의 현지법인 지분투자", "금융보험업의 현지법인 대부투자", _
                                                         "개인 및 기업의 현지법인 지분투자", "개인 및 기업의 현지법인 대부투자", "해외장기체재자의 주거용주택 취득"})
            MyItemsStorages.Add("<거주자의 해외간접투자>", {"기관투자가의 해외증권 투자", "일반투자가의 해외증권 투자", "거주자의 해외파생상품 투자", "해외본사주식 매입"})
            MyItemsStorages.Add("<거주자의 자산 해외매각>", {"외국환은행 및 종금사의 해외매각 국내장기외화대출채권 상환 등", "외국환은행 및 종금사의 해외매각 국내단기외화대출채권 상환 등", "외국환은행 및 종금사의 해외매각 내국수입유산스 상환 등", _
                                                  "외국환은행 및 종금사의 해외매각 기타장기자산 환매 등", "외국환은행 및 종금사의 해외매각 기타단기자산 환매 등", "리스사 해외매각 장기자산 환매 등", "리스사 해외매각 단기자산 환매 등", "기업 수출관련 해외매각장기채권 환매 등", "기업 수출관련 해외매각단기채권 환매 등", _
                                                  "개인 및 기업 해외매각 장기자산 환매 등", "개인 및 기업 해외매각 단기자산 환매 등"})
            ' Several strings in this array also appear under the next key. Only the keys must be
            ' unique, so the repeated entries are allowed.
            MyItemsStorages.Add("<비거주자의 국내직접투자>", {"외국인의 국내지분투자 자금 회수", "외국인의 장기차관방식 투자금 회수", "외국인 부동산 매각자금 송금", "비거주자의 국내간접투자", "거주자발행 DR 상환", "외국인 CB,BW 전환주식 회수", "증권투자전용계정을 통한 외국인증권 투자자금 회수", "선물투자전용계정을 통한 외국인선물 투자자금 회수", "증권투자전용계정을 통하지 않은 외국인증권 투자자금 회수", "해외직상장 주식 외국인 환매", "외국인수익증권 상환 및 환매('99.4월 이전 발행분)"})
            MyItemsStorages.Add("<비거주자의 국내간접투자>", {"거주자발행 DR 상환", "외국인 CB,BW 전환주식 회수", "증권투자전용계정을 통한 외국인증권 투자자금 회수", "선물투자전용계정을 통한 외국인선물 투자자금 회수", "증권투자전용계정을 통하지 않은 외국인증권 투자자금 회수", "해외직상장 주식 외국인 환매", "외국인수익증권 상환 및 환매('99.4월 이전 발행분)"})
            MyItemsStorages.Add("<비거주자의 국내증권발행>", {"비거주자 국내 증권발행 거주자 매입"})
            MyItemsStorages.Add("<한국은행 자본거래>", {"한국은행의 IMF 신용인출 상환", "한국은행의 국제기구에 대한 출자", "한국은행이 외국은행 국내지점의 갑기금을 원화대가로 매입", "한국은행의 국제기구 외화 매각"})
            MyItemsStorages.Add("<기타거래>", {"외국환은행의 비거주자 자유원 및 원화신탁계정 대외지급", "외국환은행 및 종금사의 역외금융이체", "대외 경제협력기금법 차관공여", _
                                            "기타 자본거래 지급"})
            MyItemsStorages.Add("<여행>", {"해외유학생 및 훈련생의 유학경비", "여행경비(일반 해외 여행자)", "여행경비(해외체재자):외국체제 기간이 30일을 초과하는 해외체제자의 제여행경비", "일반해외여행자 및 해외체제자가 외국에서 사용한 신용카드 사용금액(신용카드사의 차액결제 지급액)", "재환전(국내여행중인 비거주자가 출국시 환전하는 재환전대전 및 외국환은행의 환전영업자에 대한 재환전용 외화매각)", "기타(여행)"})
        End If
        ' With single selection, SelectedItems(0) in OK_Button_Click is the only chosen row.
        lvSubSearch.MultiSelect = False
    End Sub
    Public Sub New(ByVal subMenue As String)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        ' FillSubData runs after InitializeComponent because it sets a property on lvSubSearch,
        ' which is created there.
        FillSubData()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
        _subMenue = subMenue
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set before Close, so a caller that used ShowDialog receives OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        If lvSubSearch.SelectedItems.Count > 0 Then
            ' The row text is the string that Load added from the category's array.
            selectedText = lvSubSearch.SelectedItems(0).Text
        Else
            selectedText = Nothing
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        selectedText = Nothing
        Me.Close()

    End Sub

    Private Sub CDlgSubSeach_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The key must be Nothing or exactly one of the keys added in FillSubData, including its
        ' angle brackets. For any other key the indexer returns Nothing and the loop below cannot
        ' enumerate it.
        If Not IsNothing(_subMenue) Then
            Me.Text = _subMenue
            Dim items() As String = CDlgSubSeach.MyItemsStorages(_subMenue)
            ' Clearing first keeps rows from any earlier fill of the control out of the list.
            Me.lvSubSearch.Items.Clear()
            ' A single column whose header is the key and whose width is the control width minus 5
            ' pixels; for example, a 300-pixel list gets a 295-pixel column.
            Me.lvSubSearch.Columns.Add(_subMenue, lvSubSearch.Width - 5, HorizontalAlignment.Left)
            For Each item As String In items
                lvSubSearch.Items.Add(item)
            Next
        End If
    End Sub

    Private Sub lvSubSearch_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvSubSearch.DoubleClick
        ' A double-click takes the same path as OK, so the row under the current selection is
        ' returned and the dialog closes.
        Call OK_Button_Click(sender, e)

    End Sub
End Class
