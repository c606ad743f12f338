' this module contains all the functions used by the form , so it dont seem long or weird
Module Form1_functions
    ''' <summary>
    ''' Shows one kana's details by writing straight into the passed controls; the function's own
    ''' return value is never assigned, so callers get Nothing. nl2msgbox is written only for small
    ''' tsu and small ya, yu and yo; for every other input it keeps whatever the caller passed in.
    ''' </summary>
    Function changeletter(ByVal stt As String, ByRef LinkLabel1 As System.Windows.Forms.LinkLabel, ByRef linklabel2 As System.Windows.Forms.LinkLabel, ByRef noteLN1 As System.Windows.Forms.Label, ByRef noteLN2 As System.Windows.Forms.LinkLabel, ByRef statename As System.Windows.Forms.Label, ByRef stateother As System.Windows.Forms.Label, ByRef lettname As System.Windows.Forms.Label, ByRef lettromaji As System.Windows.Forms.Label, ByRef nl2msgbox As String) As String
        ' Resets every control first so notes, the katakana label and the More Info link from the
        ' last character do not carry over. statename defaults to "Hiragana of", and only katakana
        ' cases overwrite it.
        LinkLabel1.Visible = True
        statename.Text = "Hiragana of"
        stateother.Visible = False
        linklabel2.Visible = False
        noteLN1.Text = "..."
        noteLN2.Text = "More Info"
        noteLN2.Visible = False


        ' stt is matched as a whole string, so an empty or multi-character value falls to Case
        ' Else.
        Select Case stt
            Case "あ"
                lettname.Text = stt
                lettromaji.Text = "A"
                LinkLabel1.Text = "ア"
            Case "ア"
                lettname.Text = stt
                lettromaji.Text = "A"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "あ"
            Case "い"
                lettname.Text = stt
                lettromaji.Text = "I"
                LinkLabel1.Text = "イ"
            Case "イ"
                lettname.Text = stt
                lettromaji.Text = "I"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "い"
            Case "う"
                lettname.Text = stt
                lettromaji.Text = "U"
                LinkLabel1.Text = "ウ"
            Case "ウ"
                lettname.Text = stt
                lettromaji.Text = "U"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "う"
            Case "え"
                lettname.Text = stt
                lettromaji.Text = "E"
                LinkLabel1.Text = "エ"
            Case "エ"
                lettname.Text = stt
                lettromaji.Text = "E"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "え"
            Case "お"
                lettname.Text = stt
                lettromaji.Text = "O"
                LinkLabel1.Text = "オ"
            Case "オ"
                lettname.Text = stt
                lettromaji.Text = "O"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "お"
            Case "か"
                lettname.Text = stt
                lettromaji.Text = "Ka"
                LinkLabel1.Text = "カ"
            Case "カ"
                lettname.Text = stt
                lettromaji.Text = "Ka"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "か"
            Case "き"
                lettname.Text = stt
                lettromaji.Text = "Ki"
                LinkLabel1.Text = "キ"
            Case "キ"
                lettname.Text = stt
                lettromaji.Text = "Ki"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "き"
            Case "く"
                lettname.Text = stt
                lettromaji.Text = "Ku"
                LinkLabel1.Text = "ク"
            Case "ク"
                lettname.Text = stt
                lettromaji.Text = "Ku"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "く"
            Case "け"
                lettname.Text = stt
                lettromaji.Text = "Ke"
                LinkLabel1.Text = "ケ"
            Case "ケ"
                lettname.Text = stt
                lettromaji.Text = "Ke"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "け"
            Case "こ"
                lettname.Text = stt
                lettromaji.Text = "Ko"
                LinkLabel1.Text = "コ"
            Case "コ"
                lettname.Text = stt
                lettromaji.Text = "Ko"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "こ"
            Case "さ"
                lettname.Text = stt
                lettromaji.Text = "Sa"
                LinkLabel1.Text = "サ"
            Case "サ"
                lettname.Text = stt
                lettromaji.Text = "Sa"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "さ"
            Case "し"
                lettname.Text = stt
                lettromaji.Text = "Shi"
                LinkLabel1.Text = "シ"
            Case "シ"
                lettname.Text = stt
                lettromaji.Text = "Shi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "し"
            Case "す"
                lettname.Text = stt
                lettromaji.Text = "Su"
                LinkLabel1.Text = "ス"
            Case "ス"
                lettname.Text = stt
                lettromaji.Text = "Su"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "す"
            Case "せ"
                lettname.Text = stt
                lettromaji.Text = "Se"
                LinkLabel1.Text = "セ"
            Case "セ"
                lettname.Text = stt
                lettromaji.Text = "Se"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "せ"
            Case "そ"
                lettname.Text = stt
                lettromaji.Text = "So"
                LinkLabel1.Text = "ソ"
            Case "ソ"
                lettname.Text = stt
                lettromaji.Text = "So"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "そ"
            Case "た"
                lettname.Text = stt
                lettromaji.Text = "Ta"
                LinkLabel1.Text = "タ"
            Case "タ"
                lettname.Text = stt
                lettromaji.Text = "Ta"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "た"
            Case "ち"
                lettname.Text = stt
                lettromaji.Text = "Chi"
                LinkLabel1.Text = "チ"
            Case "チ"
                lettname.Text = stt
                lettromaji.Text = "Chi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ち"
            Case "つ"
                lettname.Text = stt
                lettromaji.Text = "Tsu"
                LinkLabel1.Text = "ツ"
            Case "ツ"
                lettname.Text = stt
                lettromaji.Text = "Tsu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "つ"
            Case "て"
                lettname.Text = stt
                lettromaji.Text = "Te"
                LinkLabel1.Text = "テ"
            Case "テ"
                lettname.Text = stt
                lettromaji.Text = "Te"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "て"
            Case "と"
                lettname.Text = stt
                lettromaji.Text = "To"
                LinkLabel1.Text = "ト"
            Case "ト"
                lettname.Text = stt
                lettromaji.Text = "To"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "と"
            ' Small tsu has no reading of its own, so "--" is shown. The More Info link is shown
            ' only in this and the small ya, yu and yo cases, with its text put in nl2msgbox.
            Case "っ"
                lettname.Text = stt
                lettromaji.Text = "--"
                LinkLabel1.Text = "ッ"
                noteLN2.Visible = True
                noteLN1.Text = "Small Tsu"
                nl2msgbox = "this character makes the letter after it doubles .." & vbLf & "example you read 'っと' as 'tto'"
            Case "ッ"
                lettname.Text = stt
                lettromaji.Text = "--"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "っ"
                noteLN2.Visible = True
                noteLN1.Text = "Small Tsu"
                nl2msgbox = "this character makes the letter after it doubles .." & vbLf & "example you read 'っと' as 'tto'"
            Case "ら"
                lettname.Text = stt
                lettromaji.Text = "Ra"
                LinkLabel1.Text = "ラ"
                noteLN1.Text = "can also read as 'la'"
            Case "ラ"
                lettname.Text = stt
                lettromaji.Text = "Ra"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ら"
                noteLN1.Text = "can also read as 'la'"
            Case "り"
                lettname.Text = stt
                lettromaji.Text = "Ri"
                LinkLabel1.Text = "リ"
                noteLN1.Text = "can also read as 'Li'"
            Case "リ"
                lettname.Text = stt
                lettromaji.Text = "Ri"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "り"
                noteLN1.Text = "can also read as 'Li'"
            Case "る"
                lettname.Text = stt
                lettromaji.Text = "Ru"
                LinkLabel1.Text = "ル"
                noteLN1.Text = "can also read as 'Lu'"
            Case "ル"
                lettname.Text = stt
                lettromaji.Text = "Ru"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "る"
                noteLN1.Text = "can also read as 'Lu'"
            Case "れ"
                lettname.Text = stt
                lettromaji.Text = "Re"
                LinkLabel1.Text = "レ"
                noteLN1.Text = "can also read as 'Le'"
            Case "レ"
                lettname.Text = stt
                lettromaji.Text = "Re"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "れ"
                noteLN1.Text = "can also read as 'Le'"
            Case "ろ"
                lettname.Text = stt
                lettromaji.Text = "Ro"
                LinkLabel1.Text = "ロ"
                noteLN1.Text = "can also read as 'Lo'"
            Case "ロ"
                lettname.Text = stt
                lettromaji.Text = "Ro"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ろ"
                noteLN1.Text = "can also read as 'Lo'"
            Case "ま"
                lettname.Text = stt
                lettromaji.Text = "Ma"
                LinkLabel1.Text = "マ"
            Case "マ"
                lettname.Text = stt
                lettromaji.Text = "Ma"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ま"
            Case "み"
                lettname.Text = stt
                lettromaji.Text = "Mi"
                LinkLabel1.Text = "ミ"
            Case "ミ"
                lettname.Text = stt
                lettromaji.Text = "Mi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "み"
            Case "む"
                lettname.Text = stt
                lettromaji.Text = "Mu"
                LinkLabel1.Text = "ム"
            Case "ム"
                lettname.Text = stt
                lettromaji.Text = "Mu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "む"
            Case "め"
                lettname.Text = stt
                lettromaji.Text = "Me"
                LinkLabel1.Text = "メ"
            Case "メ"
                lettname.Text = stt
                lettromaji.Text = "Me"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "め"
            Case "も"
                lettname.Text = stt
                lettromaji.Text = "Mo"
                LinkLabel1.Text = "モ"
            Case "モ"
                lettname.Text = stt
                lettromaji.Text = "Mo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "も"
            Case "な"
                lettname.Text = stt
                lettromaji.Text = "Na"
                LinkLabel1.Text = "ナ"
            Case "ナ"
                lettname.Text = stt
                lettromaji.Text = "Na"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "な"
            Case "に"
                lettname.Text = stt
                lettromaji.Text = "Ni"
                LinkLabel1.Text = "ニ"
            Case "ニ"
                lettname.Text = stt
                lettromaji.Text = "Ni"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "に"
            Case "ぬ"
                lettname.Text = stt
                lettromaji.Text = "Nu"
                LinkLabel1.Text = "ヌ"
            Case "ヌ"
                lettname.Text = stt
                lettromaji.Text = "Nu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぬ"
            Case "ね"
                lettname.Text = stt
                lettromaji.Text = "Ne"
                LinkLabel1.Text = "ネ"
            Case "ネ"
                lettname.Text = stt
                lettromaji.Text = "Ne"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ね"
            Case "の"
                lettname.Text = stt
                lettromaji.Text = "No"
                LinkLabel1.Text = "ノ"
            Case "ノ"
                lettname.Text = stt
                lettromaji.Text = "No"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "の"
            Case "ん"
                lettname.Text = stt
                lettromaji.Text = "N"
                LinkLabel1.Text = "ン"
            Case "ン"
                lettname.Text = stt
                lettromaji.Text = "N"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ん"
            Case "は"
                lettname.Text = stt
                lettromaji.Text = "Ha"
                LinkLabel1.Text = "ハ"
            Case "ハ"
                lettname.Text = stt
                lettromaji.Text = "Ha"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "は"
            Case "ひ"
                lettname.Text = stt
                lettromaji.Text = "Hi"
                LinkLabel1.Text = "ヒ"
            Case "ヒ"
                lettname.Text = stt
                lettromaji.Text = "Hi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ひ"
            Case "ふ"
                lettname.Text = stt
                lettromaji.Text = "Fu"
                LinkLabel1.Text = "フ"
            Case "フ"
                lettname.Text = stt
                lettromaji.Text = "Fu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ふ"
            Case "へ"
                lettname.Text = stt
                lettromaji.Text = "He"
                LinkLabel1.Text = "ヘ"
            Case "ヘ"
                lettname.Text = stt
                lettromaji.Text = "He"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "へ"
            Case "ほ"
                lettname.Text = stt
                lettromaji.Text = "Ho"
                LinkLabel1.Text = "ホ"
            Case "ホ"
                lettname.Text = stt
                lettromaji.Text = "Ho"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ほ"
            Case "わ"
                lettname.Text = stt
                lettromaji.Text = "Wa"
                LinkLabel1.Text = "ワ"
            Case "ワ"
                lettname.Text = stt
                lettromaji.Text = "Wa"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "わ"
            Case "や"
                lettname.Text = stt
                lettromaji.Text = "Ya"
                LinkLabel1.Text = "ヤ"
            Case "ヤ"
                lettname.Text = stt
                lettromaji.Text = "Ya"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "や"
            Case "を"
                lettname.Text = stt
                lettromaji.Text = "Wo"
                LinkLabel1.Text = "ヲ"
            Case "ヲ"
                lettname.Text = stt
                lettromaji.Text = "Wo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "を"
            Case "ゆ"
                lettname.Text = stt
                lettromaji.Text = "Yu"
                LinkLabel1.Text = "ユ"
            Case "ユ"
                lettname.Text = stt
                lettromaji.Text = "Yu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ゆ"
            Case "よ"
                lettname.Text = stt
                lettromaji.Text = "Yo"
                LinkLabel1.Text = "ヨ"
            Case "ヨ"
                lettname.Text = stt
                lettromaji.Text = "Yo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "よ"
            Case "が"
                lettname.Text = stt
                lettromaji.Text = "Ga"
                LinkLabel1.Text = "ガ"
            Case "ガ"
                lettname.Text = stt
                lettromaji.Text = "Ga"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "が"
            Case "ぎ"
                lettname.Text = stt
                lettromaji.Text = "Gi"
                LinkLabel1.Text = "ギ"
            Case "ギ"
                lettname.Text = stt
                lettromaji.Text = "Gi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぎ"
            Case "ぐ"
                lettname.Text = stt
                lettromaji.Text = "Gu"
                LinkLabel1.Text = "グ"
            Case "グ"
                lettname.Text = stt
                lettromaji.Text = "Gu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぐ"
            Case "げ"
                lettname.Text = stt
                lettromaji.Text = "Ge"
                LinkLabel1.Text = "ゲ"
            Case "ゲ"
                lettname.Text = stt
                lettromaji.Text = "Ge"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "げ"
            Case "ご"
                lettname.Text = stt
                lettromaji.Text = "Go"
                LinkLabel1.Text = "ゴ"
            Case "ゴ"
                lettname.Text = stt
                lettromaji.Text = "Go"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ご"
            Case "ざ"
                lettname.Text = stt
                lettromaji.Text = "Za"
                LinkLabel1.Text = "ザ"
            Case "ザ"
                lettname.Text = stt
                lettromaji.Text = "Za"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ざ"
            Case "じ"
                lettname.Text = stt
                lettromaji.Text = "Ji"
                LinkLabel1.Text = "ジ"
            Case "ジ"
                lettname.Text = stt
                lettromaji.Text = "Ji"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "じ"
            Case "ず"
                lettname.Text = stt
                lettromaji.Text = "Zu"
                LinkLabel1.Text = "ズ"
            Case "ズ"
                lettname.Text = stt
                lettromaji.Text = "Zu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ず"
            Case "ぜ"
                lettname.Text = stt
                lettromaji.Text = "Ze"
                LinkLabel1.Text = "ゼ"
            Case "ゼ"
                lettname.Text = stt
                lettromaji.Text = "Ze"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぜ"
            Case "ぞ"
                lettname.Text = stt
                lettromaji.Text = "Zo"
                LinkLabel1.Text = "ゾ"
            Case "ゾ"
                lettname.Text = stt
                lettromaji.Text = "Zo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぞ"
            Case "だ"
                lettname.Text = stt
                lettromaji.Text = "Da"
                LinkLabel1.Text = "ダ"
            Case "ダ"
                lettname.Text = stt
                lettromaji.Text = "Da"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "だ"
            Case "ぢ"
                lettname.Text = stt
                lettromaji.Text = "Di"
                LinkLabel1.Text = "ヂ"
            Case "ヂ"
                lettname.Text = stt
                lettromaji.Text = "Di"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぢ"
            Case "づ"
                lettname.Text = stt
                lettromaji.Text = "Du"
                LinkLabel1.Text = "ヅ"
            Case "ヅ"
                lettname.Text = stt
                lettromaji.Text = "Du"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "づ"
            Case "で"
                lettname.Text = stt
                lettromaji.Text = "De"
                LinkLabel1.Text = "デ"
            Case "デ"
                lettname.Text = stt
                lettromaji.Text = "De"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "で"
            Case "ど"
                lettname.Text = stt
                lettromaji.Text = "Do"
                LinkLabel1.Text = "ド"
            Case "ド"
                lettname.Text = stt
                lettromaji.Text = "Do"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ど"
            Case "ぱ"
                lettname.Text = stt
                lettromaji.Text = "Pa"
                LinkLabel1.Text = "パ"
            Case "パ"
                lettname.Text = stt
                lettromaji.Text = "Pa"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぱ"
            Case "ぴ"
                lettname.Text = stt
                lettromaji.Text = "Pi"
                LinkLabel1.Text = "ピ"
            Case "ピ"
                lettname.Text = stt
                lettromaji.Text = "Pi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぴ"
            Case "ぷ"
                lettname.Text = stt
                lettromaji.Text = "Pu"
                LinkLabel1.Text = "プ"
            Case "プ"
                lettname.Text = stt
                lettromaji.Text = "Pu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぷ"
            Case "ぺ"
                lettname.Text = stt
                lettromaji.Text = "Pe"
                LinkLabel1.Text = "ペ"
            Case "ペ"
                lettname.Text = stt
                lettromaji.Text = "Pe"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぺ"
            Case "ぽ"
                lettname.Text = stt
                lettromaji.Text = "Po"
                LinkLabel1.Text = "ポ"
            Case "ポ"
                lettname.Text = stt
                lettromaji.Text = "Po"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぽ"
            Case "ば"
                lettname.Text = stt
                lettromaji.Text = "Ba"
                LinkLabel1.Text = "バ"
            Case "バ"
                lettname.Text = stt
                lettromaji.Text = "Ba"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ば"
            Case "び"
                lettname.Text = stt
                lettromaji.Text = "Bi"
                LinkLabel1.Text = "ビ"
            Case "ビ"
                lettname.Text = stt
                lettromaji.Text = "Bi"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "び"
            Case "ぶ"
                lettname.Text = stt
                lettromaji.Text = "Bu"
                LinkLabel1.Text = "ブ"
            Case "ブ"
                lettname.Text = stt
                lettromaji.Text = "Bu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぶ"
            Case "べ"
                lettname.Text = stt
                lettromaji.Text = "Be"
                LinkLabel1.Text = "ベ"
            Case "ベ"
                lettname.Text = stt
                lettromaji.Text = "Be"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "べ"
            Case "ぼ"
                lettname.Text = stt
                lettromaji.Text = "Bo"
                LinkLabel1.Text = "ボ"
            Case "ボ"
                lettname.Text = stt
                lettromaji.Text = "Bo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ぼ"
                'more special cases 
            Case "ゃ"
                lettname.Text = stt
                lettromaji.Text = "ya"
                LinkLabel1.Text = "ャ"
                noteLN2.Visible = True
                noteLN1.Text = "Small ya"
                nl2msgbox = "this character goes after another 'i' character to make is reads +ya" & vbLf
                nl2msgbox = nl2msgbox & "example " & vbLf & "you read 'きゃ' as 'kya'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'しゃ' as 'sha'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ちゃ' as 'cha'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'じゃ' as 'ja'"
            Case "ャ"
                lettname.Text = stt
                lettromaji.Text = "ya"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ゃ"
                noteLN2.Visible = True
                noteLN1.Text = "Small ya"
                nl2msgbox = "this character goes after another 'i' character to make is reads +ya" & vbLf
                nl2msgbox = nl2msgbox & "example " & vbLf & "you read 'キャ' as 'kya'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'シャ' as 'sha'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'チャ' as 'cha'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ジャ' as 'ja'"
            Case "ゅ"
                lettname.Text = stt
                lettromaji.Text = "yu"
                LinkLabel1.Text = "ュ"
                noteLN2.Visible = True
                noteLN1.Text = "Small yu"
                nl2msgbox = "this character goes after another 'i' character to make is reads +yu" & vbLf
                nl2msgbox = nl2msgbox & "example " & vbLf & "you read 'きゅ' as 'kyu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'しゅ' as 'shu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ちゅ' as 'chu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'じゅ' as 'ju'"
            Case "ュ"
                lettname.Text = stt
                lettromaji.Text = "yu"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ゅ"
                noteLN2.Visible = True
                noteLN1.Text = "Small yu"
                nl2msgbox = "this character goes after another 'i' character to make is reads +yu" & vbLf
                nl2msgbox = nl2msgbox & "example " & vbLf & "you read 'キュ' as 'kyu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'シュ' as 'shu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'チュ' as 'chu'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ジュ' as 'ju'"
            Case "ょ"
                lettname.Text = stt
                lettromaji.Text = "yo"
                LinkLabel1.Text = "ョ"
                noteLN2.Visible = True
                noteLN1.Text = "Small yo"
                nl2msgbox = "this character goes after another 'i' character to make is reads +yo" & vbLf
                nl2msgbox = nl2msgbox & "example " & vbLf & "you read 'きょ' as 'kyo'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'しょ' as 'sho'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ちょ' as 'cho'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'じょ' as 'jo'"
            Case "ョ"
                lettname.Text = stt
                lettromaji.Text = "yo"
                statename.Text = "Katakana of"
                LinkLabel1.Text = "ょ"
                noteLN2.Visible = True
                noteLN1.Text = "Small yo"
                nl2msgbox = "this character goes after another 'i' character to make is reads +yo" & vbLf
                nl2msgbox = nl2msgbox & "example :" & vbLf & "you read 'キョ' as 'kyo'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ショ' as 'sho'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'チョ' as 'cho'" & vbLf
                nl2msgbox = nl2msgbox & "you read 'ジョ' as 'jo'"
            ' The long vowel mark has no hiragana or katakana counterpart, so both link labels are
            ' hidden and statename is blanked.
            Case "ー"
                LinkLabel1.Visible = False
                linklabel2.Visible = False
                statename.Text = " "
                lettname.Text = stt
                lettromaji.Text = "--"
                noteLN1.Text = "Unreadable"

            ' Anything not listed shows "/" for both the character and its reading.
            Case Else
                lettname.Text = "/"
                lettromaji.Text = "/"
        End Select
    End Function


    ''' <summary>
    ''' Walks a once from left to right and appends each character in the form chosen by g through
    ''' returnedchange. An empty string returns "". Characters with no case are copied unchanged in
    ''' every mode.
    ''' </summary>
    Function Changecharacters(ByVal a As String, Optional ByVal g As Integer = 2) As String
        'changes the letters 
        'if g = 0 then it changes katakana to hiragana 
        'if g = 1 then it changes hiragana to katakana
        'if g = 2 then it changes japanese letters to romaji
        '****
        'this function is a full mess but it is super functional and simple to use and it  replaces functions like string.replace

        Dim y As String = "" 'the output
        'the string is breaked into terms , the character pointer will belong to a specific term as it is adding to the output
        Dim i As Integer
        Dim v As Integer = 0
        ' this variable will depict the movement of the pointer from the specific term to the next term inn that specific string
        Dim jp As Char 'which brake allows you to know why term you are on , as it is not a typical string it is an array of characterset 
        ' term is equal to one acharacter , and each acharacter is accessing to a hiragana and katakana and a romaji or non convertable character

        For i = v To a.Length - 1
            jp = a(i) 'accesses to an array of character so every comparison needs to compare to a character displayed in the code as 'x'
            ' v is reset for every character. Branches set it to 1 only when a next character
            ' exists, so a(i + v) never indexes past the end. On the last character it reads the
            ' current character instead.
            v = 0

            Select Case jp
                ' whats often the syntax here for the function is that it accepts any hiragana , or katakana variants , so you should put another variant if it is there
                Case "あ", "ア"
                    returnedchange(y, "あ"c, "ア"c, "a", g)
                Case "い", "イ"
                    returnedchange(y, "い"c, "イ"c, "i", g)
                Case "う", "ウ"
                    returnedchange(y, "う"c, "ウ"c, "u", g)
                Case "え", "エ"
                    returnedchange(y, "え"c, "エ"c, "e", g)
                Case "お", "オ"
                    returnedchange(y, "お"c, "オ"c, "o", g)
                Case "か", "カ"
                    returnedchange(y, "か"c, "カ"c, "ka", g)
                Case "き", "キ" 'k group 
                    If i < a.Length - 1 Then v = 1


                    ' Peeks at the next character without moving i, unlike し, ち and じ. All three
                    ' small kana give just "k", and the small kana then adds "ya", "yu" or "yo" on
                    ' its own pass. For "きょ", "k" and "yo" make "kyo". A final き has v = 0, so a(i
                    ' + v) is き itself and gives "ki".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "き"c, "キ"c, "k", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "き"c, "キ"c, "k", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "き"c, "キ"c, "k", g)
                        Case Else
                            returnedchange(y, "き"c, "キ"c, "ki", g)
                    End Select
                Case "く", "ク"
                    returnedchange(y, "く"c, "ク"c, "ku", g)
                Case "け", "ケ"
                    returnedchange(y, "け"c, "ケ"c, "ke", g)
                Case "こ", "コ"
                    returnedchange(y, "こ"c, "コ"c, "ko", g)
                Case "さ", "サ"
                    returnedchange(y, "さ"c, "サ"c, "sa", g)
                Case "し", "シ"
                    'special case shi ends with deux case 
                    'first the special case in japanese it goes shi + ba = shiba so you still read it shi normally
                    ' september case i have to scroll after getting shi if there are any other letters going with the shi
                    ' so if not then it is ok to add the sho,shu,sha charcaters shiba for example will pass through cases sho,shu and sha and nothing and go
                    If i < a.Length - 1 And g = 2 Then v = 1
                    ' In romaji mode the lookahead character is consumed here, so the loop does not
                    ' visit it again. For "しゃ", i moves from 0 to 1, "sha" is appended and Next goes
                    ' to 2. When し is the last character, or in a kana mode, v is 0, so a(i) is し
                    ' itself and falls to Case Else; a small kana after it is written on its own pass.
                    i = i + v ' i skip adding the i because the character after the 'i' will change its sound
                    Select Case a(i)
                        Case "ょ", "ョ"
                            returnedchange(y, "し"c, "シ"c, "sho", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "し"c, "シ"c, "shu", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "し"c, "シ"c, "sha", g)
                        Case Else
                            ' Moves i back to し when no small kana followed, so the next character
                            ' is still processed. For "しば", i goes 0 to 1 and back to 0, giving
                            ' "shi" and then "ba". The condition is always true here because i
                            ' never passes a.Length - 1.
                            If i < a.Length Then i = i - v 'make sure not to add an increment catch the bug system
                            returnedchange(y, "し"c, "シ"c, "shi", g)
                    End Select


                Case "す", "ス"
                    returnedchange(y, "す"c, "ス"c, "su", g)
                Case "せ", "セ"
                    returnedchange(y, "せ"c, "セ"c, "se", g)
                Case "そ", "ソ"
                    returnedchange(y, "そ"c, "ソ"c, "so", g)
                Case "た", "タ"
                    returnedchange(y, "た"c, "タ"c, "ta", g)
                    '----------------------------------------------
                Case "ち", "チ"
                    'special case chi ends with deux case 
                    'first the special case in japanese it goes chi + chan = chichan so you still read it chi normally
                    ' september case i have to scroll after getting chi if there are any other letters going with the chi
                    ' so if not then it is ok to add the cho,chu,cha characters
                    If i < a.Length - 1 And g = 2 Then v = 1
                    ' Same consume-and-restore pattern as し. "ちゃ" becomes "cha", and "ちか" becomes
                    ' "chi" + "ka".
                    i = i + v
                    Select Case a(i)
                        Case "ょ", "ョ"
                            returnedchange(y, "ち"c, "チ"c, "cho", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ち"c, "チ"c, "chu", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ち"c, "チ"c, "cha", g)
                        Case Else
                            ' Restores i so the character after ち is converted on its own pass.
                            If i < a.Length Then i = i - v
                            returnedchange(y, "ち"c, "チ"c, "chi", g)
                    End Select


                Case "つ", "ツ"
                    returnedchange(y, "つ"c, "ツ"c, "tsu", g)
                Case "て", "テ"
                    returnedchange(y, "て"c, "テ"c, "te", g)
                Case "と", "ト"
                    returnedchange(y, "と"c, "ト"c, "to", g)

                Case "っ", "ッ"

                    ' SPECIAL CASE "ts+" MUST BE B ADDED WHENEVER IF THE SMALL "ttsu" goes before "b" or "tsu"
                    'it can be written between other characters BUT WE DONT WORRY ABOUT THAT CASE IT EVER OCCURED 
                    ' SO ANY before a small tsu we will add the first leter of what comes after wether creating incorrect forms 
                    ' like "とっちゅ" which we get "ttchu" 
                    If i < a.Length - 1 Then v = 1
                    ' Writes the first romaji letter of the following kana, so "っと" becomes "t" +
                    ' "to" = "tto". ち maps to "c", giving "cchi", and ふ maps to "f". Small tsu is
                    ' never consumed together with the next kana; that kana is converted on the
                    ' next pass.
                    Select Case a(i + v)
                        Case "た", "つ", "て", "と", "タ", "ツ", "テ", "ト"
                            returnedchange(y, "っ"c, "ッ"c, "t", g)
                        Case "ち", "チ"
                            returnedchange(y, "っ"c, "ッ"c, "c", g)
                        Case "さ", "し", "す", "せ", "そ", "サ", "シ", "ス", "セ", "ソ"
                            returnedchange(y, "っ"c, "ッ"c, "s", g)

                        Case "か", "き", "く", "け", "こ", "カ", "キ", "ク", "ケ", "コ"
                            returnedchange(y, "っ"c, "ッ"c, "k", g)
                        Case "が", "ぎ", "ぐ", "げ", "ご", "ガ", "ギ", "グ", "ゲ", "ゴ"
                            returnedchange(y, "っ"c, "ッ"c, "g", g)
                        Case "ざ", "ず", "ぜ", "ぞ", "ザ", "ズ", "ゼ", "ゾ"
                            returnedchange(y, "っ"c, "ッ"c, "z", g)
                        Case "じ", "ジ"
                            returnedchange(y, "っ"c, "ッ"c, "j", g)
                        Case "だ", "ぢ", "づ", "で", "ど", "ダ", "ヂ", "ヅ", "デ", "ド"
                            returnedchange(y, "っ"c, "ッ"c, "d", g)
                        Case "ま", "み", "む", "め", "も", "マ", "ミ", "ム", "メ", "モ"
                            returnedchange(y, "っ"c, "ッ"c, "m", g)
                        Case "な", "に", "ぬ", "ね", "の", "ん", "ナ", "ニ", "ヌ", "ネ", "ノ", "ン"
                            returnedchange(y, "っ"c, "ッ"c, "n", g)
                        Case "ら", "り", "る", "れ", "ろ", "ラ", "リ", "ル", "レ", "ロ"
                            returnedchange(y, "っ"c, "ッ"c, "r", g)
                        Case "は", "ひ", "へ", "ほ", "ハ", "ヒ", "ヘ", "ホ"
                            returnedchange(y, "っ"c, "ッ"c, "h", g)
                        Case "ふ", "フ"
                            returnedchange(y, "っ"c, "ッ"c, "f", g)
                        Case "ば", "び", "ぶ", "べ", "ぼ", "バ", "ビ", "ブ", "ベ", "ボ"
                            returnedchange(y, "っ"c, "ッ"c, "b", g)
                        Case "ぱ", "ぴ", "ぷ", "ぺ", "ぽ", "パ", "ピ", "プ", "ペ", "ポ"
                            returnedchange(y, "っ"c, "ッ"c, "p", g)
                        ' Used when small tsu is the last character or comes before a vowel, a
                        ' y-row kana, a small kana or a non-kana. In romaji mode the literal "っ"
                        ' is written, so it stays visible in the output.
                        Case Else
                            returnedchange(y, "っ"c, "ッ"c, "っ", g)
                    End Select
                Case "ら", "ラ"
                    returnedchange(y, "ら"c, "ラ"c, "ra", g)
                Case "り", "リ"
                    'special case "ri" ends with super duper case 
                    'first the special case in japanese it goes ri + yaka = riyaka so you still read it ri normally
                    ' september case i have to scroll after getting ri if there are any other letters going with the ri
                    ' so if not then it is ok to add the ryo,ryu,rya characters
                    If i < a.Length - 1 Then v = 1
                    ' Like the き case, this only peeks, and the small kana adds the vowel on its
                    ' own pass. For example, "りょ" gives "r" + "yo" = "ryo".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "り"c, "リ"c, "r", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "り"c, "リ"c, "r", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "り"c, "リ"c, "r", g)
                        Case Else
                            returnedchange(y, "り"c, "リ"c, "ri", g)
                    End Select
                    '----------------------------------------------
                Case "る", "ル"
                    returnedchange(y, "る"c, "ル"c, "ru", g)
                Case "れ", "レ"
                    returnedchange(y, "れ"c, "レ"c, "re", g)
                Case "ろ", "ロ"
                    returnedchange(y, "ろ"c, "ロ"c, "ro", g)
                Case "ま", "マ"
                    returnedchange(y, "ま"c, "マ"c, "ma", g)
                Case "み", "ミ"
                    'special case "mi" ends with super duper case 
                    'first the special case in japanese it goes mi + yaka = miyaka so you still read it mi normally
                    ' september case i have to scroll after getting mi if there are any other letters going with the mi
                    ' so if not then it is ok to add the myo,myu,mya characters
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "みゃ" gives "m" + "ya" = "mya".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "み"c, "ミ"c, "m", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "み"c, "ミ"c, "m", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "み"c, "ミ"c, "m", g)
                        Case Else
                            returnedchange(y, "み"c, "ミ"c, "mi", g)
                    End Select
                Case "む", "ム"
                    returnedchange(y, "む"c, "ム"c, "mu", g)
                Case "め", "メ"
                    returnedchange(y, "め"c, "メ"c, "me", g)
                Case "も", "モ"
                    returnedchange(y, "も"c, "モ"c, "mo", g)
                Case "な", "ナ"
                    returnedchange(y, "な"c, "ナ"c, "na", g)
                Case "に", "ニ"
                    'special case "ni" ends with super duper case 
                    'first the special case in japanese it goes ni + yama = niyama so you still read it ni normally
                    ' september case i have to scroll after getting ni if there are any other letters going with the ni
                    ' so if not then it is ok to add the nyo,nyu,nya characters
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "にゅ" gives "n" + "yu" = "nyu".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "に", "ニ", "n", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "に", "ニ", "n", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "に", "ニ", "n", g)
                        Case Else
                            returnedchange(y, "に", "ニ", "ni", g)
                    End Select
                    '----------------------------------------------
                Case "ぬ", "ヌ"
                    returnedchange(y, "ぬ", "ヌ", "nu", g)
                Case "ね", "ネ"
                    returnedchange(y, "ね", "ネ", "ne", g)
                Case "の", "ノ"
                    returnedchange(y, "の", "ノ", "no", g)
                Case "ん", "ン"
                    ' ん always gives a single "n", with no lookahead.
                    returnedchange(y, "ん"c, "ン"c, "n", g)
                Case "は", "ハ" ' ha case
                    returnedchange(y, "は"c, "ハ"c, "ha", g)
                Case "ひ", "ヒ"
                    'special case "hi" ends with super duper case 
                    'first the special case in japanese it goes hi + yo = hiyo so you still read it hi normally
                    ' september case i have to scroll after getting hi if there are any other letters going with the hi
                    ' so if not then it is ok to add the hyo,hyu,hya characters
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "ひょ" gives "h" + "yo" = "hyo".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "ひ", "ヒ", "h", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ひ", "ヒ", "h", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ひ", "ヒ", "h", g)
                        Case Else
                            returnedchange(y, "ひ", "ヒ", "hi", g)
                    End Select
                Case "ふ", "フ"
                    'special case "fu" as it is read as 'f' before a vowel or a small ya, yu, yo
                    If i < a.Length - 1 Then v = 1
                    Select Case a(i + v)
                        Case "ょ", "ョ"
                            returnedchange(y, "ふ", "フ", "f", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ふ", "フ", "f", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ふ", "フ", "f", g)
                        ' ふ before a full-size vowel drops its "u", so "ふあ" gives "f" + "a" =
                        ' "fa". Before any other character it stays "fu".
                        Case "お", "オ", "え", "エ", "う", "ウ", "い", "イ", "あ", "ア"
                            returnedchange(y, "ふ", "フ", "f", g)
                        Case Else
                            returnedchange(y, "ふ", "フ", "fu", g)
                    End Select
                    '--------------------------------
                Case "へ", "ヘ"
                    returnedchange(y, "へ", "ヘ", "he", g)
                Case "ほ", "ホ"
                    returnedchange(y, "ほ", "ホ", "ho", g)
                Case "わ", "ワ"
                    returnedchange(y, "わ", "ワ", "wa", g)
                Case "を", "ヲ"
                    returnedchange(y, "を", "ヲ", "wo", g)
                Case "や", "ヤ"
                    returnedchange(y, "や", "ヤ", "ya", g)
                Case "ゆ", "ユ"
                    returnedchange(y, "ゆ", "ユ", "yu", g)
                Case "よ", "ヨ"
                    returnedchange(y, "よ"c, "ヨ"c, "yo", g)
                ' A small kana on its own pass completes the combinations that the lookahead cases
                ' leave open. In "りゅ", り gives "r" and ゅ gives "yu", making "ryu". A small kana
                ' that is not after such a kana comes out as plain "ya", "yu" or "yo".
                Case "ゃ", "ャ"
                    returnedchange(y, "ゃ"c, "ャ"c, "ya", g)
                Case "ゅ", "ュ"
                    returnedchange(y, "ゅ", "ュ", "yu", g)
                Case "ょ", "ョ"
                    returnedchange(y, "ょ"c, "ョ"c, "yo", g)
                Case "が", "ガ"
                    returnedchange(y, "が"c, "ガ"c, "ga", g)
                Case "ぎ", "ギ"
                    'special case "gi" ends with super duper case 
                    'first the special case in japanese it goes gi + ya = giya so you still read it gi normally
                    ' september case i have to scroll after getting gi if there are any other letters going with the gi
                    ' so if not then it is ok to add the gyo,gyu,gya characters
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "ぎゃ" gives "g" + "ya" = "gya".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "ぎ", "ギ", "g", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ぎ", "ギ", "g", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ぎ", "ギ", "g", g)
                        Case Else
                            returnedchange(y, "ぎ", "ギ", "gi", g)
                    End Select

                Case "ぐ", "グ"
                    returnedchange(y, "ぐ", "グ", "gu", g)
                Case "げ", "ゲ"
                    returnedchange(y, "げ", "ゲ", "ge", g)
                Case "ご", "ゴ"
                    returnedchange(y, "ご", "ゴ", "go", g)
                Case "ざ", "ザ"
                    returnedchange(y, "ざ"c, "ザ"c, "za", g)
                Case "じ", "ジ"
                    If i < a.Length - 1 And g = 2 Then v = 1
                    ' Same consume-and-restore pattern as し. In romaji mode "じゃ" becomes "ja" and
                    ' the small kana is skipped. "じか" restores i and gives "ji" + "ka".
                    i = i + v
                    'the algorithm here depends on the possibilty of 'zu' being replaced by 'ji'
                    Select Case a(i)
                        Case "ょ", "ョ"
                            returnedchange(y, "じ", "ジ", "jo", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "じ", "ジ", "ju", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "じ", "ジ", "ja", g)
                        Case Else
                            ' Restores i so the character after じ is converted on its own pass.
                            If i < a.Length Then i = i - v
                            returnedchange(y, "じ", "ジ", "ji", g)
                    End Select
                Case "ず", "ズ"
                    returnedchange(y, "ず", "ズ", "zu", g)
                Case "ぜ", "ゼ"
                    returnedchange(y, "ぜ"c, "ゼ"c, "ze", g)
                Case "ぞ", "ゾ"
                    returnedchange(y, "ぞ"c, "ゾ"c, "zo", g)
                Case "だ", "ダ"
                    returnedchange(y, "だ", "ダ", "da", g)
                Case "ぢ", "ヂ"
                    ' make it that di is read as 'd'
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "ぢゃ" gives "d" + "ya" = "dya".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "ぢ", "ヂ", "d", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ぢ", "ヂ", "d", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ぢ", "ヂ", "d", g)
                        Case Else
                            returnedchange(y, "ぢ", "ヂ", "di", g)
                    End Select
                Case "づ", "ヅ"
                    'obsolete kana, propably will never use it
                    returnedchange(y, "づ", "ヅ", "du", g)
                Case "で", "デ"
                    returnedchange(y, "で", "デ", "de", g)
                Case "ど", "ド"
                    returnedchange(y, "ど", "ド", "do", g)
                Case "ぱ", "パ"
                    returnedchange(y, "ぱ", "パ", "pa", g)
                Case "ぴ", "ピ"
                    'special case "pi" ends with super duper case 
                    'first the special case in japanese it goes pi + yado = piyado so you still read it pi normally
                    ' september case i have to scroll after getting pi if there are any other letters going with the pi
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "ぴょ" gives "p" + "yo" = "pyo".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "ぴ", "ピ", "p", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "ぴ", "ピ", "p", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "ぴ", "ピ", "p", g)
                        Case Else
                            returnedchange(y, "ぴ", "ピ", "pi", g)
                    End Select
                Case "ぷ", "プ"
                    returnedchange(y, "ぷ", "プ", "pu", g)
                Case "ぺ", "ペ"
                    returnedchange(y, "ぺ", "ペ", "pe", g)
                Case "ぽ", "ポ"
                    returnedchange(y, "ぽ"c, "ポ"c, "po", g)
                Case "ば", "バ"
                    returnedchange(y, "ば"c, "バ"c, "ba", g)
                Case "び", "ビ"
                    'special case "bi" ends with super duper case 
                    'first the special case in japanese it goes bi + yawa = biyawa so you still read it bi normally
                    ' september case i have to scroll after getting bi if there are any other letters going with the bi
                    If i < a.Length - 1 Then v = 1
                    ' Peek-only, as with り; "びゅ" gives "b" + "yu" = "byu".
                    Select Case a(i + v)

                        Case "ょ", "ョ"
                            returnedchange(y, "び"c, "ビ"c, "b", g)
                        Case "ュ", "ゅ"
                            returnedchange(y, "び"c, "ビ"c, "b", g)
                        Case "ゃ", "ャ"
                            returnedchange(y, "び"c, "ビ"c, "b", g)
                        Case Else
                            returnedchange(y, "び"c, "ビ"c, "bi", g)
                    End Select
                Case "ぶ"c, "ブ"
                    returnedchange(y, "ぶ", "ブ", "bu", g)
                Case "べ", "ベ"
                    returnedchange(y, "べ"c, "ベ"c, "be", g)
                Case "ぼ"c, "ボ"c
                    returnedchange(y, "ぼ", "ボ", "bo", g)
                ' These symbols have one form in both kana scripts, so the same character is
                ' passed for bh and bk. Only romaji mode changes them: ー becomes "-", 「 becomes
                ' "[", 。 becomes "." and 」 becomes "]".
                Case "ー" 'keep the japanese brake the same
                    returnedchange(y, "ー"c, "ー"c, "-", g)
                Case "「" 'keep the lines too
                    returnedchange(y, "「"c, "「"c, "[", g)
                Case "。"
                    returnedchange(y, "。"c, "。"c, ".", g)
                Case "」" 'keep the lines too
                    returnedchange(y, "」"c, "」"c, "]", g)
                Case Else
                    ' Kanji, Latin letters, spaces and digits are copied unchanged in all three
                    ' modes.
                    y = y & jp 'leave other characters unchnged
            End Select
        Next
        Return y
    End Function

    ''' <summary>
    ''' Appends to the accumulator a: the hiragana form when g = 0, katakana when g = 1, romaji when
    ''' g = 2. Any other g appends nothing, so mapped characters are left out while Case Else
    ''' characters still pass through.
    ''' </summary>
    Sub returnedchange(ByRef a As String, ByVal bh As Char, ByVal bk As Char, ByVal br As String, ByVal g As Integer)

        If g = 0 Then
            a = a & bh

        End If

        If g = 1 Then

            a = a & bk

        End If

        If g = 2 Then

            a = a & br

        End If
    End Sub


    ''' <summary>
    ''' Returns the opposite of booleanValue: True gives False and False gives True.
    ''' </summary>
    Function TrueFalseSWITCH(ByVal booleanValue As Boolean) As Boolean
        If booleanValue = True Then
            Return False
        Else
            Return True
        End If

    End Function
End Module
