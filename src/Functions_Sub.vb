Partial Module Functions_Sub
    ''' <summary>
    ''' Converts the number typed in txtConvertArea from the unit chosen in cboAreaFrom to the one
    ''' chosen in cboAreaTo, and writes the result to TxtAnswerArea. The pair of indexes selects one
    ''' fixed factor; there are nine units, indexes 0 to 8.
    ''' </summary>
    Sub convertArea()

        ' Any runtime error below jumps to vorodi_eshtebah, including a bad number or a failure
        ' inside calcConvert. The answer box then keeps whatever text it had before.
        On Error GoTo vorodi_eshtebah
        ' The implicit String-to-Single conversion throws on empty text, on text that is not a
        ' number and on values beyond the Single range, and that is how invalid input reaches the
        ' error message. Only about seven significant digits of the input are kept.
        Dim mabda As Single = FrmMain.txtConvertArea.Text       'دریافت عدد اولیه

        Dim mabda_maghsad As String
        ' Starts at 0 and stays 0 when no Case matches, so an unmatched pair passes a factor of 0
        ' to calcConvert.
        Dim ziabsh As Single

        ' Str puts a leading space before a non-negative number, so Trim is needed or the key
        ' would be " 2 7" and match nothing. The key is the from-index followed by the to-index:
        ' from 2 and to 7 give "27". This works only while both indexes are single digits. With
        ' nothing selected, SelectedIndex is -1 and the key (from -1 and 3, "-13") matches no
        ' Case.
        mabda_maghsad = Trim(Str(FrmMain.cboAreaFrom.SelectedIndex)) &
        Trim(Str(FrmMain.cboAreaTo.SelectedIndex))
        ' تبدیل فرم عدد مبدا - مقصد به رشته
        Select Case mabda_maghsad

            '
            '------ واحد اندازه گیری سطح
            '

            Case "00", "11", "22", "33", "44", "55", "66", "77", "88"            'homan
                ' واحدهای اندازه گیری سطح یکسان هستند
                ' بر عکس یا متقابل نیستند.
                ziabsh = 1

            Case "01"           'holang - fut moraba'
                '  فوت مربع ==> هولانگ
                ziabsh = 0.006944516

            Case "02"           'holang - metr moraba'
                '  متر مربع ==> هولانگ
                ziabsh = 0.0007716064

            Case "03"           'holang - kilo moraba'
                '  کیلومتر مربع ==> هولانگ
                ziabsh = 2.491E-10

            Case "04"           'holang - sSen moraba'
                ' سانتیمتر مربع ==> هولانگ
                ziabsh = 6.451613


            Case "05"           'holang - mili moraba'
                ' میلیمتر مربع ==> هولانگ
                ziabsh = 0.0006451612

            Case "06"           'holang - miKroKilo moraba'
                '  میکروکیلومتر مربع ==> هولانگ
                ziabsh = 6.452E-10


            Case "07"           'holang - haktar'
                ' هکتار ==> هولانگ
                ziabsh = 1.594E-07


            Case "08"           'holang - aar'
                ' آر ==> هولانگ
                ziabsh = 6.45E-08

            Case "10"           'foot moraba- holang'
                ' هولانگ => فوت مربع
                ziabsh = 144
            ' 1 / 9 is computed as the Double 0.111111... and narrowed to Single when assigned.
            Case "12"           'foot moraba- metr moraba'
                ' متر مربع ==> فوت مربع
                ziabsh = 1 / 9
            ' 10 ^ -8 is a Double; the product 3.587006E-08 is narrowed to Single on assignment.
            Case "13"           'foot moraba- kilo moraba'
                ' کیلومتر مربع ==> فوت مربع
                ziabsh = 3.587006 * (10 ^ -8)
            Case "14"           'foot moraba- sSen moraba'
                ' سانتیمتر مربع ==> فوت مربع'
                ziabsh = 929.0313
            Case "15"           'foot moraba- mili moraba'
                ' میلیمتر مربع ==> فوت مربع'
                ziabsh = 0.09290313
            Case "16"           'foot moraba- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> فوت مربع'
                ziabsh = 0.00000009290304

            Case "17"           'foot moraba- haktar'
                ' هکتار ==> فوت مربع'
                ziabsh = 0.0000229567
            Case "18"           'foot moraba- aar'
                ' آر ==> فوت مربع'
                ziabsh = 0.0000092903

            Case "20"           'metr moraba- holang'
                ' هولانگ ==> متر مربع'
                ziabsh = 1296
            Case "21"           'metr moraba- foot moraba'
                ' فوت مربع ==> متر مربع'
                ziabsh = 9
            Case "23"           'metr moraba- kilo moraba'
                ' کیلومتر مربع ==> متر مربع'
                ziabsh = 0.0000003228305
            Case "24"           'metr moraba- sSen moraba'
                ' سانتیمتر مربع ==> متر مربع'
                ziabsh = 8361.273
            Case "25"           'metr moraba- mili moraba'
                ' میلیمتر مربع ==> متر مربع'
                ziabsh = 0.8361274
            Case "26"           'metr moraba- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> متر مربع'
                ziabsh = 0.0000008361273
            Case "27"           'metr moraba- haktar'
                ' هکتار ==> متر مربع'
                ziabsh = 0.0002066104
            Case "28"           'metr moraba- aar'
                ' آر ==> متر مربع'
                ziabsh = 0.0000836127
                'div
            Case "30"           'kilo moraba- holang'
                ' هولانگ ==> کیلومتر مربع'
                ziabsh = 4014489600
            Case "31"           'kilo moraba- foot moraba'
                ' فوت مربع ==> کیلومتر مربع'
                ziabsh = 27878400
            Case "32"           'kilo moraba- metr moraba'
                ' متر مربع ==> کیلومتر مربع'
                ziabsh = 3097600
            ' Single holds about seven significant digits, so large factors are stored rounded,
            ' not as written. For example, 25899880000 in Case "34" is held as 25899880448.
            Case "34"           'kilo moraba- sSen moraba'
                ' سانتیمتر مربع ==> کیلومتر مربع'
                ziabsh = 25899880000
            Case "35"           'kilo moraba- mili moraba'
                ' میلیمتر مربع ==> کیلومتر مربع'
                ziabsh = 2589988
            Case "36"           'kilo moraba- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> کیلومتر مربع'
                ziabsh = 2.589988
            Case "37"           'kilo moraba- haktar'
                ' هکتار ==> کیلومتر مربع'
                ziabsh = 640
            Case "38"           'kilo moraba- aar'
                ' آر ==> کیلومتر مربع'
                ziabsh = 259.00446
                'sSen moraba'
            Case "40"           'sSen moraba- holang'
                ' هولانگ ==> سانتیمتر مربع'
                ziabsh = 0.155
            Case "41"           'sSen moraba- foot moraba'
                ' فوت مربع ==> سانتیمتر مربع'
                ziabsh = 0.00107639
            Case "42"           'sSen moraba- metr moraba'
                ' متر مربع ==> سانتیمتر مربع'
                ziabsh = 0.000119599
            Case "43"           'sSen moraba- kilo moraba'
                ' کیلومتر مربع ==> سانتیمتر مربع'
                ziabsh = 0.00000000003861
            Case "45"           'sSen moraba- mili moraba'
                ' میلیمتر مربع ==> سانتیمتر مربع'
                ziabsh = 0.0001
            Case "46"           'sSen moraba- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> سانتیمتر مربع'
                ziabsh = 1.0E-10
            ' 2.47104 * 0.00000001 is evaluated as the Double 2.47104E-08 and then narrowed to
            ' Single.
            Case "47"           'sSen moraba- haktar'
                ' هکتار ==> سانتیمتر مربع'
                ziabsh = 2.47104 * 0.00000001
            Case "48"           'sSen moraba- aar'
                ' آر ==> سانتیمتر مربع'
                ziabsh = 0.00000001
            Case "50"           'mili moraba- holang'
                ' هولانگ ==> میلیمتر مربع'
                ziabsh = 1550
            Case "51"           'mili moraba- foot moraba'
                ' فوت مربع ==> میلیمتر مربع'
                ziabsh = 10.7639
            Case "52"           'mili moraba- metr moraba'
                ' متر مربع ==> میلیمتر مربع'
                ziabsh = 1.19599
            Case "53"           'mili moraba- kilo moraba'
                ' کیلومتر مربع ==> میلیمتر مربع'
                ziabsh = 0.00000038610216
            Case "54"           'mili moraba- sSen moraba'
                ' سانتیمتر مربع ==> میلیمتر مربع'
                ziabsh = 10000
            Case "56"           'mili moraba- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> میلیمتر مربع'
                ziabsh = 0.000001
            Case "57"           'mili moraba- haktar'
                ' هکتار ==> میلیمتر مربع'
                ziabsh = 0.000247104  'فاکتور ضریب تبدیل میلیمتر مربع == > هکتار 
            Case "58"           'mili moraba- aar'
                ' آر ==> میلیمتر مربع'
                ziabsh = 0.0001           ' آر ==> میلیمتر مربع
            Case "60"           'miKroKilo moraba- holang'
                ' هولانگ ==> میکروکیلومتر مربع'
                ziabsh = 1550003100
            Case "61"           'miKroKilo moraba- foot moraba'
                ' فوت مربع ==> میکروکیلومتر مربع'
                ziabsh = 10763910
            Case "62"           'miKroKilo moraba- metr moraba'
                ' متر مربع ==> میکروکیلومتر مربع'
                ziabsh = 1195990
            Case "63"           'miKroKilo moraba- kilo moraba'
                ' کیلومتر مربع ==> میکروکیلومتر مربع'
                ziabsh = 0.38610217
            Case "64"           'miKroKilo moraba- sSen moraba'
                ' سانتیمتر مربع ==> میکروکیلومتر مربع'
                ziabsh = 10000000000
            Case "65"           'miKroKilo moraba- mili moraba'
                ' میلیمتر مربع ==> میکروکیلومتر مربع'
                ziabsh = 1000000
            Case "67"           'miKroKilo moraba- haktar'
                ' هکتار ==> میکروکیلومتر مربع'
                ziabsh = 247.10538
            Case "68"           'miKroKilo moraba- aar'
                ' آر ==> میکروکیلومتر مربع'
                ziabsh = 100
            Case "70"           'haktar- holang'
                ' هولانگ ==> هکتار'
                ziabsh = 6272662.5
            Case "71"           'haktar- foot moraba'
                ' فوت مربع ==> هکتار'
                ziabsh = 43560
            Case "72"           'haktar- metr moraba'
                ' متر مربع ==> هکتار'
                ziabsh = 4840.027
            Case "73"           'haktar- kilo moraba'
                ' کیلومتر مربع ==> هکتار'
                ziabsh = 0.0015625
            Case "74"           'haktar- sSen moraba'
                ' سانتیمتر مربع ==> هکتار'
                ziabsh = 40468790
            Case "75"           'haktar- mili moraba'
                ' میلیمتر مربع ==> هکتار'
                ziabsh = 4046.8792
            Case "76"           'haktar- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> هکتار'
                ziabsh = 0.0040468564227644
            Case "78"           'haktar- aar'
                ' آر ==> هکتار'
                ziabsh = 0.4046879
            Case "80"           'aar- holang'
                ' هولانگ ==> آر'
                ziabsh = 15500000
            Case "81"           'aar- foot moraba'
                ' فوت مربع ==> آر'
                ziabsh = 107639
            Case "82"           'aar- metr moraba'
                ' متر مربع ==> آر'
                ziabsh = 11960
            Case "83"           'aar- kilo moraba'
                ' کیلومتر مربع ==> آر'
                ziabsh = 0.0038609374
            Case "84"           'aar- sSen moraba'
                ' سانتیمتر مربع ==> آر'
                ziabsh = 100000000
            Case "85"           'aar- mili moraba'
                ' میلیمتر مربع ==> آر'
                ziabsh = 10000
            Case "86"           'aar- miKroKilo moraba'
                ' میکروکیلومتر مربع ==> آر'
                ziabsh = 0.01
            Case "87"           'aar- haktar'
                ' هکتار ==> آر'
                ziabsh = 2.47104

        End Select


        ' Reached only when reading the input and choosing the factor raised no error. calcConvert
        ' receives the input and the chosen factor.
        FrmMain.TxtAnswerArea.Text = calcConvert(mabda, ziabsh)      'نمایش جواب
        ' Without this the success path would fall through into the handler and show the error
        ' message after every conversion.
        Exit Sub

' Shows a critical message box. No value is written and nothing is retried, so the user must edit
' the input and convert again.
vorodi_eshtebah:
        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")
    End Sub



    ''' <summary>
    ''' Same scheme as convertArea, for weight: seven units, indexes 0 to 6 in cboWeightFrom and
    ''' cboWeightTo, with the result in TxtAnswerWeight.
    ''' </summary>
    Sub convertWeight()
        ' As in convertArea, any error below leads to the message and leaves TxtAnswerWeight
        ' unchanged.
        On Error GoTo vorodi_eshtebah
        Dim mabda As Single = FrmMain.txtConvertWeight.Text       'دریافت عدد اولیه

        Dim mabda_maghsad As String
        ' Keeps its default 0 when the key matches no Case, such as when an index is -1 or 7 and
        ' above.
        Dim ziabsh As Single

        ' Same two-digit key as convertArea: from 5 and to 1 give "51". Trim removes the space Str
        ' adds before non-negative numbers.
        mabda_maghsad = Trim(Str(FrmMain.cboWeightFrom.SelectedIndex)) &
        Trim(Str(FrmMain.cboWeightTo.SelectedIndex))
        ' تبدیل فرم عدد مبدا - مقصد به رشته
        Select Case mabda_maghsad

            '
            '------ واحد اندازه گیری وزن
            '

            Case "00", "11", "22", "33", "44", "55", "66"            'homan

                ziabsh = 1      ' واحدهای اندازه گیری وزن  یکسان هستند
            Case "01"           'ons
                '  اونس ==> هومان
                ziabsh = 0.0625
            Case "02"           'raTel
                '  رطل ==> هومان
                ziabsh = 0.0044642857
            Case "03"           'miLi gram
                '  میلی گرم  ==> هومان
                ziabsh = 0.000027901786
            Case "04"           'sSen gram
                '  سانتیمتر گرم ==> هومان
                ziabsh = 28.349524
            Case "05"           ' gram
                '  گرم ==> هومان
                ziabsh = 0.028349523
            Case "06"           'kilo gram
                '  کیلوگرم ==> هومان
                ziabsh = 0.000028349517

                'ons
            Case "10"           'homan
                ' هومان <== اونس
                ziabsh = 16
            Case "12"           'raTel
                ' رطل <== اونس
                ziabsh = 0.071428575
            Case "13"           'miLi gram
                ' میلی گرم <== اونس
                ziabsh = 0.00044642857
            Case "14"           'sSen gram
                ' سانتیمتر گرم <== اونس
                ziabsh = 453.59238
            Case "15"           'gram
                ' گرم <== اونس
                ziabsh = 0.45359236
            Case "16"           'kilogram
                ' کیلوگرم <== اونس
                ziabsh = 0.00045359237

                'raTel - div
            Case "20"           'homan
                ' هومان <== رطل
                ziabsh = 224
            Case "21"           'ons
                ' اونس <== رطل
                ziabsh = 14
            Case "23"           'miLi gram
                ' میلی گرم <== رطل
                ziabsh = 0.00625
            Case "24"           'sSen gram
                ' سانتیمتر گرم <== رطل
                ziabsh = 6350.293
            Case "25"           'gram
                ' گرم <== رطل
                ziabsh = 6.350293
            Case "26"           'kilogram
                ' کیلوگرم <== رطل
                ziabsh = 0.0063502914

                'miligram
            Case "30"           'homan
                ' هومان <== میلی گرم
                ziabsh = 35840
            Case "31"           'ons
                ' اونس <== میلی گرم
                ziabsh = 2240
            Case "32"           'raTel
                ' رطل <== میلی گرم
                ziabsh = 160
            ' 1016046.94 has more digits than Single holds; it is stored as 1016046.9375.
            Case "34"           'sSen gram
                ' سانتیمتر گرم <== میلی گرم
                ziabsh = 1016046.94
            Case "35"           'gram
                ' گرم <== میلی گرم
                ziabsh = 1016.04694
            Case "36"           'kilogram
                ' کیلوگرم <== میلی گرم
                ziabsh = 1.0160468

                'sSen gram
            Case "40"           'homan
                ' هومان <== سانتیمتر گرم
                ziabsh = 0.03527396
            Case "41"           'ons
                ' اونس <== سانتیمتر گرم
                ziabsh = 0.0022046226
            Case "42"           'raTel
                ' رطل <== سانتیمتر گرم
                ziabsh = 0.00015747304
            Case "43"           'miLi gram
                ' میلی گرم <== سانتیمتر گرم
                ziabsh = 0.000000984206
            Case "45"           'gram
                ' گرم <== سانتیمتر گرم
                ziabsh = 0.001
            Case "46"           'kilogram
                ' کیلوگرم <== سانتیمتر گرم
                ziabsh = 0.000001

                'gram
            Case "50"           'homan
                ' هومان <== گرم
                ziabsh = 35.27396
            Case "51"           'ons
                ' اونس <== گرم
                ziabsh = 2.2046225
            Case "52"           'raTel
                ' رطل <== گرم
                ziabsh = 0.15747304
            Case "53"           'miLi gram
                ' میلی گرم <== گرم
                ziabsh = 0.0009842066
            Case "54"           'sSen gram
                ' سانتیمتر گرم <== گرم
                ziabsh = 1000
            Case "56"           'kilogram
                ' کیلوگرم <== گرم
                ziabsh = 0.001
                'kilogram
            Case "60"           'homan
                ' هومان <== کیلوگرم
                ziabsh = 35273.97
            Case "61"           'ons
                ' اونس <== کیلوگرم
                ziabsh = 2204.623
            Case "62"           'raTel
                ' رطل <== کیلوگرم
                ziabsh = 157.47307
            Case "63"           'miLi gram
                ' میلی گرم <== کیلوگرم
                ziabsh = 0.98420667
            Case "64"           'sSen gram
                ' سانتیمتر گرم <== کیلوگرم
                ziabsh = 1000000
            Case "65"           'gram
                ' گرم <== کیلوگرم
                ziabsh = 1000

        End Select


        ' Written only when nothing above raised an error.
        FrmMain.TxtAnswerWeight.Text = calcConvert(mabda, ziabsh)    'نمایش جواب
        ' Keeps the success path out of the error handler.
        Exit Sub
vorodi_eshtebah:
        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")
    End Sub

    ''' <summary>
    ''' Same scheme as convertWeight, for length: eight units, indexes 0 to 7 in cboLengthFrom and
    ''' cboLengthTo (inch, foot, yard, mile, millimetre, centimetre, metre, kilometre), with the
    ''' result in TxtAnswerLength. The factor is the ratio of the two units' lengths in metres.
    ''' </summary>
    Sub convertLength()
        On Error GoTo vorodi_eshtebah
        Dim mabda As Single = FrmMain.txtConvertLength.Text       'دریافت عدد اولیه
        Dim metr() As Double = {0.0254, 0.3048, 0.9144, 1609.344, 0.001, 0.01, 1, 1000}
        Dim ziabsh As Single = metr(FrmMain.cboLengthFrom.SelectedIndex) / metr(FrmMain.cboLengthTo.SelectedIndex)

        FrmMain.TxtAnswerLength.Text = calcConvert(mabda, ziabsh)    'نمایش جواب
        Exit Sub
vorodi_eshtebah:
        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")
    End Sub

End Module
