Partial Module Module6
    '設定選項
    Public Ch3_Code1 As Object = New Object '鍵盤配置
    ''' <summary>
    ''' Every option here starts as its own new Object rather than Nothing, so a Nothing test cannot
    ''' tell an unset option from a set one. Converting an unset option to Boolean or to a number
    ''' throws InvalidCastException.
    ''' </summary>
    Public Ch3_Code2 As Object = New Object '快速鍵
    Public Ch3_Code3 As Object = New Object '狀態視窗
    Public Ch3_Code4 As Object = New Object '狀態指示
    Public Ch3_Code5 As Object = New Object '顯示自訂字詞
    Public Ch3_Code6 As Object = New Object '包含常用語
    Public Ch3_Code7 As Object = New Object '智慧游標校正
    Public Ch3_Code8 As Object = New Object '逗號、句號互換(字母模式)
    Public Ch3_Code9 As Object = New Object '以空白鍵選字
    Public Ch3_Code10 As Object = New Object '快速選字對應
    Public Ch3_Code11 As Object = New Object '與輸入法共享剪貼簿
    Public Ch3_Code12 As Object = New Object '顯示音符
    Public Ch3_Code13 As Object = New Object '反查模式詞庫
    Public Ch3_Code14 As Object = New Object '反查確認鍵
    Public Ch3_Code15 As Object = New Object '強制漢字精確對應
    Public Ch3_Code16 As Object = New Object '空白鍵優先為注音符號
    Public Ch3_Code17 As Object = New Object '使用Shift鍵輸入全形字
    Public Ch3_Code18 As Object = New Object '隱藏視窗永遠隱藏於工作列
    ''' <summary>
    ''' Two unset options are distinct instances, so comparing them with Is gives False even when
    ''' neither has been assigned.
    ''' </summary>
    Public Ch3_Code19 As Object = New Object '個人化詞庫
    Public Ch3_Code20 As Object = New Object '自動加入單字詞
    Public Ch3_Code21 As Object = New Object '顯示加入在個人詞庫的單字
    Public Ch3_Code22 As Object = New Object '造詞自訂字
    Public Ch3_Code23 As Object = New Object '簡體輸入
    Public Ch3_Code24 As Object = New Object '一對一簡繁體轉換
    Public Ch3_Code25 As Object = New Object '自動判斷輸入繁簡字
    Public Ch3_Code26 As Object = New Object '輸入兩個同音字，自動轉換上一個字
    Public Ch3_Code27 As Object = New Object '存檔時依倒扣時數決定是否刪除個人化詞庫
    Public Ch3_Code28 As Object = New Object '存檔時依倒扣時數決定保留個人化詞庫的時間
    Public Ch3_Code29 As Object = New Object '自訂統碼視窗設定數字鍵編號
    Public Ch3_Code30 As Object = New Object '以選單模式取代自動完成
    Public Ch3_Code31 As Object = New Object '隱藏詞庫
    Public Ch3_Code32 As Object = New Object '希伯來小朋友模式
    Public Ch3_Code33 As Object = New Object '秀出記憶細胞
    Public Ch3_Code34 As Object = New Object 'HTC Dialer支援
    ''' <summary>
    ''' Module members are shared by the whole program, so a value written here by any form is the
    ''' value every other reader sees.
    ''' </summary>
    Public Ch4_Code1 As Object = New Object '設定開機自動執行清除舊程序
    Public Ch4_Code2 As Object = New Object '設定開機自動執行 64位元版(僅支援Windows Me 或更新的作業系統)
    Public Ch4_Code3 As Object = New Object '設定開機自動執行(僅支援Windows Me 或更新的作業系統)
    Public Ch4_Code4 As Object = New Object '設定開機自動執行(僅支援Windows 9X)
    Public Ch4_Code5 As Object = New Object '自動更新
    Public Ch4_Code6 As Object = New Object '設定目前音標模式
    Public Ch4_Code7 As Object = New Object '保留目前模式於Windows工作列
    Public Ch4_Code8 As Object = New Object '設定目前中英模式
    Public Ch4_Code9 As Object = New Object '設定目前標點模式
    Public Ch4_Code10 As Object = New Object '設定目前簡體模式
    Public Ch4_Code11 As Object = New Object '關閉全部對話盒若使用者正在輸入漢字
    Public Ch4_Code12 As Object = New Object '背景設定
    Public Ch4_Code13 As Object = New Object '快速複製
    ''' <summary>
    ''' Declared as Object, this count keeps whatever type was assigned to it, and arithmetic on it
    ''' is resolved at run time.
    ''' </summary>
    Public Ch4_Code14 As Object = New Object '可選字數目
    Public Ch4_Code15 As Object = New Object '五筆反查向後爲
    Public Ch4_Code16 As Object = New Object '邏輯化詞庫
    Public Ch4_Code17 As Object = New Object '防呆模式
    Public Ch4_Code18 As Object = New Object '自動加入雙碼自訂字詞
    Public Ch4_Code19 As Object = New Object '自動加入三碼自訂字詞
    Public Ch4_Code20 As Object = New Object '自動加入四碼自訂字詞
    Public Ch4_Code21 As Object = New Object '以*做為萬用字元
    Public Ch4_Code22 As Object = New Object '注音自動補齊缺少的聲符
    Public Ch4_Code23 As Object = New Object '自動加入破音字
    Public Ch4_Code24 As Object = New Object '自動加入輕聲詞
    Public Ch4_Code25 As Object = New Object '顯示輸入碼
    Public Ch4_Code26 As Object = New Object '顯示Unicode字碼
    Public Ch4_Code27 As Object = New Object '顯示字源
    Public Ch4_Code28 As Object = New Object '顯示字例
    Public Ch4_Code29 As Object = New Object '顯示關聯詞
    Public Ch4_Code30 As Object = New Object '顯示異音字
    Public Ch4_Code31 As Object = New Object '顯示篆字
    Public Ch4_Code32 As Object = New Object '顯示異體字
    Public Ch4_Code33 As Object = New Object '顯示簡體字
End Module
