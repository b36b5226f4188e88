Partial Class Form11
    ''' <summary>
    ''' The sixteen word sets of the S key, one per row of ListBox1 (row n is S_DATA_(n+1)).
    ''' S_DATA_01 is Shared so that it keeps pointing at the list Form1 starts with even when this
    ''' form is closed and loaded again after another set has been put in Form1.DATAY2.
    ''' </summary>
    Shared S_DATA_01 As Object
    Dim S_DATA_02, S_DATA_03, S_DATA_04, S_DATA_05, S_DATA_06, S_DATA_07, S_DATA_08, S_DATA_09, _
        S_DATA_10, S_DATA_11, S_DATA_12, S_DATA_13, S_DATA_14, S_DATA_15, S_DATA_16 As Object

    ''' <summary>
    ''' Fills the sets. Each row holds what its caption shows; the Zhuyin and kana rows hold the
    ''' whole run their caption begins. The captions of rows 13 to 15 show no entries, so those
    ''' sets hold one empty string.
    ''' </summary>
    Public Sub Set_S_DATA()
        ' Common characters: the list Form1 starts with (Form1.DATAY2 from SetAtr1), not a copy.
        If S_DATA_01 Is Nothing Then S_DATA_01 = Form1.DATAY2

        ' Sentence particles.
        S_DATA_02 = New Object() {"了", "嗎", "嘛", "呀", "喔", "嗯", "啦", "呢", "唷"}

        ' Symbols.
        S_DATA_03 = New Object() {"○", "●", "◎", "☆", "★", "◇", "◆", "㊣", "♀"}

        ' Zhuyin, ㄅ to ㄩ.
        S_DATA_04 = New Object() {"ㄅ", "ㄆ", "ㄇ", "ㄈ", "ㄉ", "ㄊ", "ㄋ", "ㄌ", "ㄍ", "ㄎ", "ㄏ", "ㄐ", "ㄑ", _
                                  "ㄒ", "ㄓ", "ㄔ", "ㄕ", "ㄖ", "ㄗ", "ㄘ", "ㄙ", "ㄚ", "ㄛ", "ㄜ", "ㄝ", "ㄞ", _
                                  "ㄟ", "ㄠ", "ㄡ", "ㄢ", "ㄣ", "ㄤ", "ㄥ", "ㄦ", "ㄧ", "ㄨ", "ㄩ"}

        ' Hiragana, あ to ん.
        S_DATA_05 = New Object() {"あ", "い", "う", "え", "お", "か", "き", "く", "け", "こ", _
                                  "さ", "し", "す", "せ", "そ", "た", "ち", "つ", "て", "と", _
                                  "な", "に", "ぬ", "ね", "の", "は", "ひ", "ふ", "へ", "ほ", _
                                  "ま", "み", "む", "め", "も", "や", "ゆ", "よ", _
                                  "ら", "り", "る", "れ", "ろ", "わ", "を", "ん"}

        ' Voiced hiragana, が to ぽ.
        S_DATA_06 = New Object() {"が", "ぎ", "ぐ", "げ", "ご", "ざ", "じ", "ず", "ぜ", "ぞ", _
                                  "だ", "ぢ", "づ", "で", "ど", "ば", "び", "ぶ", "べ", "ぼ", _
                                  "ぱ", "ぴ", "ぷ", "ぺ", "ぽ"}

        ' Katakana, ア to ン.
        S_DATA_07 = New Object() {"ア", "イ", "ウ", "エ", "オ", "カ", "キ", "ク", "ケ", "コ", _
                                  "サ", "シ", "ス", "セ", "ソ", "タ", "チ", "ツ", "テ", "ト", _
                                  "ナ", "ニ", "ヌ", "ネ", "ノ", "ハ", "ヒ", "フ", "ヘ", "ホ", _
                                  "マ", "ミ", "ム", "メ", "モ", "ヤ", "ユ", "ヨ", _
                                  "ラ", "リ", "ル", "レ", "ロ", "ワ", "ヲ", "ン"}

        ' Voiced katakana, ガ to ポ.
        S_DATA_08 = New Object() {"ガ", "ギ", "グ", "ゲ", "ゴ", "ザ", "ジ", "ズ", "ゼ", "ゾ", _
                                  "ダ", "ヂ", "ヅ", "デ", "ド", "バ", "ビ", "ブ", "ベ", "ボ", _
                                  "パ", "ピ", "プ", "ペ", "ポ"}

        ' Emoticons: smile, helpless, angry, embarrassed, other.
        S_DATA_09 = New Object() {"^_^"}
        S_DATA_10 = New Object() {"╯﹏╰"}
        S_DATA_11 = New Object() {"╰_╯"}
        S_DATA_12 = New Object() {">_<|||"}
        S_DATA_13 = New Object() {"X﹏X"}

        ' New graphic symbols, common phrases and table lines: held nowhere in the program.
        S_DATA_14 = New Object() {""}
        S_DATA_15 = New Object() {""}
        S_DATA_16 = New Object() {""}
    End Sub
End Class
