''' <summary>
''' Converts miles to kilometres from fixed text rather than by calculation. Button1 looks up the
''' miles typed in TextBox1 and writes to TextBox2. The preset buttons write fixed results for 500
''' to 4600 miles to TextBox3 and never read TextBox1. Every result is a string literal, so a change
''' of rounding or factor means editing each one.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each block compares the whole text of TextBox1 with one literal, so a match needs exactly
    ''' those characters. "5" matches, but " 5", "05", "5.0" and "5 " do not. TextBox1 is Multiline,
    ''' so pressing Enter adds a line break to the text and then no entry matches. The blocks are
    ''' separate If statements, not ElseIf, so every block runs on each click and the last matching
    ''' one sets the result. TextBox2 is cleared first, so text that matches no entry (empty
    ''' input, decimals other than 0.9, negatives, values above 400) leaves it empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' TextBox2 must be cleared first because a block writes only when its text matches.
        ' Without the clear, a click with "5" followed by a click with "abc" would leave "8.04" on
        ' show as if it were the answer for "abc". The clear also runs before the range check at
        ' the end, so any click first empties the previous answer.
        TextBox2.Text = ""
        ' The only entry that is not a whole number. Any other decimal input finds no match.
        If TextBox1.Text = "0.9" Then
            ' 0.9 × 1.609344 = 1.4484096, stored to three places as "1.448", where the whole-mile
            ' entries use two. The compare is on text, not on a parsed number, so "0,9" with a
            ' comma separator, ".9" without the leading zero and "0.90" all find no entry,
            ' whatever the regional settings.
            TextBox2.Text = "1.448"
        End If
        ' String = here follows Option Compare, which is Binary unless the project sets Text.
        ' Every key in the table is plain digits, and digits compare the same under either mode,
        ' so the compare mode cannot change which block matches. "+1" and "1." still fall through
        ' to an empty TextBox2.
        If TextBox1.Text = "1" Then
            TextBox2.Text = "1.60"

        End If
        ' Because each block is its own If, the position of a block does not decide whether its
        ' entry is found, only whether its write lands last. A new entry can go anywhere in the
        ' list. But if the same text already has a block further down, that later block overwrites
        ' the new result on every click.
        If TextBox1.Text = "2" Then
            TextBox2.Text = "3.21"

        End If
        If TextBox1.Text = "3" Then
            TextBox2.Text = "4.82"

        End If
        If TextBox1.Text = "4" Then
            TextBox2.Text = "6.43"

        End If
        If TextBox1.Text = "5" Then
            TextBox2.Text = "8.04"

        End If
        If TextBox1.Text = "6" Then
            TextBox2.Text = "9.65"

        End If

        ' Nothing trims or parses TextBox1 before these compares, so every block sees the raw
        ' text. The Text property is also read again in each block rather than once into a local,
        ' so every block compares against the same unchanged value during one click.
        If TextBox1.Text = "7" Then
            TextBox2.Text = "11.26"

        End If
        If TextBox1.Text = "8" Then
            TextBox2.Text = "12.87"

        End If
        If TextBox1.Text = "9" Then
            TextBox2.Text = "14.48"

        End If
        If TextBox1.Text = "10" Then
            ' 10 × 1.609344 = 16.09344, stored as "16.09". Text with a unit, such as "10 mi",
            ' matches no entry. Val reads it as 10, which is under the limit at the end, so no
            ' message appears either and TextBox2 stays empty.
            TextBox2.Text = "16.09"

        End If
        If TextBox1.Text = "11" Then
            TextBox2.Text = "17.70"

        End If
        If TextBox1.Text = "12" Then
            TextBox2.Text = "19.31"

        End If
        If TextBox1.Text = "13" Then
            TextBox2.Text = "20.92"

        End If
        If TextBox1.Text = "14" Then
            TextBox2.Text = "22.53"

        End If
        If TextBox1.Text = "15" Then
            TextBox2.Text = "24.14"

        End If
        If TextBox1.Text = "16" Then
            TextBox2.Text = "25.74"

        End If
        If TextBox1.Text = "17" Then
            TextBox2.Text = "27.35"

        End If
        If TextBox1.Text = "18" Then
            TextBox2.Text = "28.96"

        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "30.57"

        End If
        If TextBox1.Text = "20" Then
            TextBox2.Text = "32.18"

        End If
        If TextBox1.Text = "21" Then
            TextBox2.Text = "33.79"

        End If
        If TextBox1.Text = "22" Then
            TextBox2.Text = "35.40"

        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "37.01"

        End If
        If TextBox1.Text = "24" Then
            TextBox2.Text = "38.62"

        End If
        ' Worked example for the table: 25 × 1.609344 = 40.2336, written to two places as 40.23.
        ' TextBox2 shows the literal exactly as stored, so the number of decimal places comes from
        ' each string.
        If TextBox1.Text = "25" Then
            TextBox2.Text = "40.23"

        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "41.84"

        End If
        If TextBox1.Text = "27" Then
            TextBox2.Text = "43.45"

        End If
        If TextBox1.Text = "28" Then
            TextBox2.Text = "45.06"

        End If
        If TextBox1.Text = "29" Then
            TextBox2.Text = "46.67"

        End If
        If TextBox1.Text = "30" Then
            ' 30 × 1.609344 = 48.28032, stored as "48.28". The table holds finished text, so
            ' nothing here parses, rounds or formats a number on a click. The characters shown are
            ' exactly those of the literal.
            TextBox2.Text = "48.28"

        End If
        If TextBox1.Text = "31" Then
            TextBox2.Text = "49.88"

        End If
        If TextBox1.Text = "32" Then
            TextBox2.Text = "51.49"

        End If
        If TextBox1.Text = "33" Then
            TextBox2.Text = "53.10"

        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "54.71"

        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "56.32"

        End If
        If TextBox1.Text = "36" Then
            TextBox2.Text = "57.93"

        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "59.54"

        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "61.15"

        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "62.76"

        End If
        If TextBox1.Text = "40" Then
            ' 40 × 1.609344 = 64.37376, stored as "64.37".
            TextBox2.Text = "64.37"

        End If
        If TextBox1.Text = "41" Then
            TextBox2.Text = "65.98"

        End If
        If TextBox1.Text = "42" Then
            TextBox2.Text = "67.59"

        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "69.20"

        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "70.81"

        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "72.42"

        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "74.02"

        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "75.63"

        End If
        If TextBox1.Text = "48" Then
            TextBox2.Text = "77.24"

        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "78.85"

        End If
        If TextBox1.Text = "50" Then
            TextBox2.Text = "80.46"

        End If
        If TextBox1.Text = "51" Then
            TextBox2.Text = "82.07"

        End If
        If TextBox1.Text = "52" Then
            TextBox2.Text = "83.68"

        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "85.29"

        End If

        If TextBox1.Text = "54" Then
            TextBox2.Text = "86.90"

        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "88.51"

        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "90.12"

        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "91.73"

        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "93.34"

        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "94.95"

        End If
        If TextBox1.Text = "60" Then
            ' 60 × 1.609344 = 96.56064, stored as "96.56".
            TextBox2.Text = "96.56"

        End If
        If TextBox1.Text = "61" Then
            TextBox2.Text = "98.16"

        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "99.77"

        End If
        If TextBox1.Text = "63" Then
            TextBox2.Text = "101.38"

        End If
        If TextBox1.Text = "64" Then
            TextBox2.Text = "102.99"

        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "104.60"

        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "106.21"

        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "107.82"

        End If
        If TextBox1.Text = "68" Then
            TextBox2.Text = "109.43"

        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "111.04"

        End If
        If TextBox1.Text = "70" Then
            ' 70 × 1.609344 = 112.65408, stored as "112.65". From 63 miles on, the results have
            ' three digits before the point, so the text in TextBox2 grows by one character.
            TextBox2.Text = "112.65"

        End If
        If TextBox1.Text = "71" Then
            TextBox2.Text = "114.26"

        End If
        If TextBox1.Text = "72" Then
            TextBox2.Text = "115.87"

        End If
        If TextBox1.Text = "73" Then
            TextBox2.Text = "117.48"

        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "119.09"

        End If
        If TextBox1.Text = "75" Then
            ' 75 × 1.609344 = 120.7008, stored as "120.70". The trailing zero stays on screen only
            ' because the result is a string. A Double 120.7 turned into text with its default
            ' ToString would show "120.7".
            TextBox2.Text = "120.70"

        End If
        If TextBox1.Text = "76" Then
            TextBox2.Text = "122.31"

        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "123.91"

        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "125.52"

        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "127.13"

        End If
        If TextBox1.Text = "80" Then
            TextBox2.Text = "128.74"

        End If
        If TextBox1.Text = "81" Then
            TextBox2.Text = "130.35"

        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "131.96"

        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "133.57"

        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "135.18"

        End If
        If TextBox1.Text = "85" Then
            TextBox2.Text = "136.79"

        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "138.40"

        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "140.01"

        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "141.62"

        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "143.23"

        End If
        If TextBox1.Text = "90" Then
            ' 90 × 1.609344 = 144.84096, stored as "144.84".
            TextBox2.Text = "144.84"

        End If
        If TextBox1.Text = "91" Then
            TextBox2.Text = "146.45"

        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "148.05"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "149.66"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "151.27"

        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "152.88"

        End If
        If TextBox1.Text = "96" Then
            TextBox2.Text = "154.49"

        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "156.10"

        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "157.71"

        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "159.32"
        End If
        If TextBox1.Text = "100" Then
            TextBox2.Text = "160.9"
        End If
        If TextBox1.Text = "101" Then
            TextBox2.Text = "162.54"
        End If
        If TextBox1.Text = "102" Then
            TextBox2.Text = "164.15"

        End If
        If TextBox1.Text = "103" Then
            TextBox2.Text = "165.76"
        End If
        If TextBox1.Text = "104" Then
            TextBox2.Text = "167.37"
        End If
        If TextBox1.Text = "105" Then
            TextBox2.Text = "168.98"
        End If
        If TextBox1.Text = "106" Then
            TextBox2.Text = "170.59"
        End If
        If TextBox1.Text = "107" Then
            TextBox2.Text = "172.20"
        End If
        If TextBox1.Text = "108" Then
            TextBox2.Text = "173.81"
        End If
        If TextBox1.Text = "109" Then
            TextBox2.Text = "175.42"
        End If
        If TextBox1.Text = "110" Then
            ' 110 × 1.609344 = 177.02784, stored as "177.03".
            TextBox2.Text = "177.03"
        End If
        If TextBox1.Text = "111" Then
            TextBox2.Text = "178.64"
        End If
        If TextBox1.Text = "112" Then
            TextBox2.Text = "180.25"
        End If
        If TextBox1.Text = "113" Then
            TextBox2.Text = "181.86"
        End If
        If TextBox1.Text = "114" Then
            TextBox2.Text = "183.47"
        End If
        If TextBox1.Text = "115" Then
            TextBox2.Text = "185.07"
        End If
        If TextBox1.Text = "116" Then
            TextBox2.Text = "186.68"
        End If
        If TextBox1.Text = "117" Then
            TextBox2.Text = "188.29"
        End If
        If TextBox1.Text = "118" Then
            TextBox2.Text = "189.90"
        End If
        If TextBox1.Text = "119" Then
            TextBox2.Text = "191.51"
        End If
        If TextBox1.Text = "120" Then
            ' 120 × 1.609344 = 193.12128, stored as "193.12".
            TextBox2.Text = "193.12"
        End If
        If TextBox1.Text = "121" Then
            TextBox2.Text = "194.73"
        End If
        If TextBox1.Text = "122" Then
            TextBox2.Text = "196.34"
        End If
        If TextBox1.Text = "123" Then
            TextBox2.Text = "197.95"
        End If
        If TextBox1.Text = "124" Then
            TextBox2.Text = "199.56"
        End If
        If TextBox1.Text = "125" Then
            TextBox2.Text = "201.17"
        End If
        If TextBox1.Text = "126" Then
            TextBox2.Text = "202.78"
        End If
        If TextBox1.Text = "127" Then
            TextBox2.Text = "204.39"
        End If
        If TextBox1.Text = "128" Then
            ' 128 × 1.609344 = 205.996032, stored as "206.00". Here the two-place result carries
            ' into the units digit, so the literal ends in ".00" even though the product is not a
            ' whole number.
            TextBox2.Text = "206.00"
        End If
        If TextBox1.Text = "129" Then
            TextBox2.Text = "207.61"
        End If
        If TextBox1.Text = "130" Then
            TextBox2.Text = "209.21"
        End If
        If TextBox1.Text = "131" Then
            TextBox2.Text = "210.82"
        End If
        If TextBox1.Text = "132" Then
            TextBox2.Text = "212.43"
        End If
        If TextBox1.Text = "133" Then
            TextBox2.Text = "214.04"
        End If
        If TextBox1.Text = "134" Then
            TextBox2.Text = "215.65"
        End If
        If TextBox1.Text = "135" Then
            TextBox2.Text = "217.26"
        End If
        If TextBox1.Text = "136" Then
            TextBox2.Text = "218.87"
        End If
        If TextBox1.Text = "137" Then
            TextBox2.Text = "220.48"
        End If
        If TextBox1.Text = "138" Then
            TextBox2.Text = "222.09"
        End If
        If TextBox1.Text = "139" Then
            TextBox2.Text = "223.70"
        End If
        If TextBox1.Text = "140" Then
            TextBox2.Text = "225.31"
        End If
        If TextBox1.Text = "141" Then
            TextBox2.Text = "226.92"
        End If
        If TextBox1.Text = "142" Then
            TextBox2.Text = "228.53"
        End If
        If TextBox1.Text = "143" Then
            TextBox2.Text = "230.14"
        End If
        If TextBox1.Text = "144" Then
            TextBox2.Text = "231.75"
        End If
        If TextBox1.Text = "145" Then
            TextBox2.Text = "233.35"
        End If

        If TextBox1.Text = "146" Then
            TextBox2.Text = "234.96"
        End If
        If TextBox1.Text = "147" Then
            TextBox2.Text = "236.57"
        End If
        If TextBox1.Text = "148" Then
            TextBox2.Text = "238.18"
        End If
        If TextBox1.Text = "149" Then
            TextBox2.Text = "239.79"
        End If
        If TextBox1.Text = "150" Then
            ' 150 × 1.609344 = 241.4016, stored as "241.40".
            TextBox2.Text = "241.40"
        End If
        If TextBox1.Text = "151" Then
            TextBox2.Text = "243.01"
        End If
        If TextBox1.Text = "152" Then
            TextBox2.Text = "244.62"
        End If
        If TextBox1.Text = "153" Then
            TextBox2.Text = "246.23"
        End If
        If TextBox1.Text = "154" Then
            TextBox2.Text = "247.84"
        End If
        If TextBox1.Text = "155" Then
            TextBox2.Text = "249.45"
        End If
        If TextBox1.Text = "156" Then
            TextBox2.Text = "251.06"
        End If
        If TextBox1.Text = "157" Then
            TextBox2.Text = "252.67"
        End If
        If TextBox1.Text = "158" Then
            TextBox2.Text = "254.28"
        End If
        If TextBox1.Text = "159" Then
            TextBox2.Text = "255.89"
        End If
        If TextBox1.Text = "160" Then
            ' 160 × 1.609344 = 257.49504, stored as "257.50".
            TextBox2.Text = "257.50"
        End If
        If TextBox1.Text = "161" Then
            TextBox2.Text = "259.10"
        End If
        If TextBox1.Text = "162" Then
            TextBox2.Text = "260.71"
        End If
        If TextBox1.Text = "163" Then
            TextBox2.Text = "262.32"
        End If
        If TextBox1.Text = "164" Then
            TextBox2.Text = "263.93"
        End If
        If TextBox1.Text = "165" Then
            TextBox2.Text = "265.54"
        End If
        If TextBox1.Text = "166" Then
            TextBox2.Text = "267.15"
        End If
        If TextBox1.Text = "167" Then
            TextBox2.Text = "268.76"
        End If
        If TextBox1.Text = "168" Then
            TextBox2.Text = "270.37"
        End If
        If TextBox1.Text = "169" Then
            TextBox2.Text = "271.98"
        End If

        If TextBox1.Text = "170" Then
            ' 170 × 1.609344 = 273.58848, stored as "273.59".
            TextBox2.Text = "273.59"
        End If
        If TextBox1.Text = "171" Then
            TextBox2.Text = "275.20"
        End If
        If TextBox1.Text = "172" Then
            TextBox2.Text = "276.81"
        End If
        If TextBox1.Text = "173" Then
            TextBox2.Text = "278.42"
        End If
        If TextBox1.Text = "174" Then
            TextBox2.Text = "280.03"
        End If
        If TextBox1.Text = "175" Then
            TextBox2.Text = "281.64"
        End If
        If TextBox1.Text = "176" Then
            TextBox2.Text = "283.24"
        End If
        If TextBox1.Text = "177" Then
            TextBox2.Text = "284.85"
        End If
        If TextBox1.Text = "178" Then
            TextBox2.Text = "286.46"
        End If
        If TextBox1.Text = "179" Then
            TextBox2.Text = "288.07"
        End If
        If TextBox1.Text = "180" Then
            ' 180 × 1.609344 = 289.68192, stored as "289.68".
            TextBox2.Text = "289.68"

        End If

        If TextBox1.Text = "181" Then
            TextBox2.Text = "291.29"

        End If

        If TextBox1.Text = "182" Then
            TextBox2.Text = "292.90"

        End If

        If TextBox1.Text = "183" Then
            TextBox2.Text = "294.51"

        End If

        If TextBox1.Text = "184" Then
            TextBox2.Text = "296.12"
        End If
        If TextBox1.Text = "185" Then
            TextBox2.Text = "297.73"
        End If
        If TextBox1.Text = "186" Then
            TextBox2.Text = "299.34"
        End If
        If TextBox1.Text = "187" Then
            TextBox2.Text = "300.95"
        End If
        If TextBox1.Text = "188" Then
            TextBox2.Text = "302.56"
        End If
        If TextBox1.Text = "189" Then
            TextBox2.Text = "304.17"
        End If
        If TextBox1.Text = "190" Then
            ' 190 × 1.609344 = 305.77536, stored as "305.78".
            TextBox2.Text = "305.78"
        End If

        If TextBox1.Text = "191" Then
            TextBox2.Text = "307.38"
        End If

        If TextBox1.Text = "192" Then
            TextBox2.Text = "308.99"
        End If

        If TextBox1.Text = "193" Then
            TextBox2.Text = "310.60"
        End If

        If TextBox1.Text = "194" Then
            TextBox2.Text = "312.21"
        End If

        If TextBox1.Text = "195" Then
            TextBox2.Text = "313.82"
        End If

        If TextBox1.Text = "196" Then
            TextBox2.Text = "315.43"
        End If

        If TextBox1.Text = "197" Then
            TextBox2.Text = "317.04"
        End If

        If TextBox1.Text = "198" Then
            TextBox2.Text = "318.65"
        End If

        If TextBox1.Text = "199" Then
            TextBox2.Text = "320.26"
        End If

        If TextBox1.Text = "200" Then
            ' 200 × 1.609344 = 321.8688, stored as "321.87". "200.0" or "0200" would match no
            ' entry here. Val reads both as 200, which is under the limit, so such input gets
            ' neither a result nor a message.
            TextBox2.Text = "321.87"
        End If
        If TextBox1.Text = "201" Then
            TextBox2.Text = "323.48"
        End If
        If TextBox1.Text = "202" Then
            TextBox2.Text = "325.09"

        End If
        If TextBox1.Text = "203" Then
            TextBox2.Text = "326.70"

        End If
        If TextBox1.Text = "204" Then
            TextBox2.Text = "328.31"
        End If

        If TextBox1.Text = "205" Then
            TextBox2.Text = "329.92"
        End If

        If TextBox1.Text = "206" Then
            TextBox2.Text = "331.52"
        End If

        If TextBox1.Text = "207" Then
            TextBox2.Text = "333.13"
        End If

        If TextBox1.Text = "208" Then
            TextBox2.Text = "334.74"
        End If

        If TextBox1.Text = "209" Then
            TextBox2.Text = "336.35"
        End If

        If TextBox1.Text = "210" Then
            ' 210 × 1.609344 = 337.96224, stored as "337.96".
            TextBox2.Text = "337.96"
        End If

        If TextBox1.Text = "211" Then
            TextBox2.Text = "339.57"
        End If

        If TextBox1.Text = "212" Then
            TextBox2.Text = "341.18"
        End If

        If TextBox1.Text = "213" Then
            TextBox2.Text = "342.79"
        End If

        If TextBox1.Text = "214" Then
            TextBox2.Text = "344.40"
        End If

        If TextBox1.Text = "215" Then
            TextBox2.Text = "346.01"
        End If

        If TextBox1.Text = "216" Then
            TextBox2.Text = "347.62"
        End If

        If TextBox1.Text = "217" Then
            TextBox2.Text = "349.23"
        End If

        If TextBox1.Text = "218" Then
            TextBox2.Text = "350.84"
        End If

        If TextBox1.Text = "219" Then
            TextBox2.Text = "352.45"
        End If

        If TextBox1.Text = "220" Then
            TextBox2.Text = "354.06"
        End If

        If TextBox1.Text = "221" Then
            TextBox2.Text = "355.67"
        End If

        If TextBox1.Text = "222" Then
            TextBox2.Text = "357.27"
        End If

        If TextBox1.Text = "223" Then
            TextBox2.Text = "358.88"
        End If

        If TextBox1.Text = "224" Then
            TextBox2.Text = "360.49"
        End If

        If TextBox1.Text = "225" Then
            ' 225 × 1.609344 = 362.1024, stored as "362.10".
            TextBox2.Text = "362.10"
        End If

        If TextBox1.Text = "226" Then
            TextBox2.Text = "363.71"
        End If

        If TextBox1.Text = "227" Then
            TextBox2.Text = "365.32"
        End If

        If TextBox1.Text = "228" Then
            TextBox2.Text = "366.93"
        End If

        If TextBox1.Text = "229" Then
            TextBox2.Text = "368.54"
        End If

        If TextBox1.Text = "230" Then
            TextBox2.Text = "370.15"
        End If

        If TextBox1.Text = "231" Then
            TextBox2.Text = "371.76"
        End If

        If TextBox1.Text = "232" Then
            TextBox2.Text = "373.37"
        End If

        If TextBox1.Text = "233" Then
            TextBox2.Text = "374.98"
        End If

        If TextBox1.Text = "234" Then
            TextBox2.Text = "376.59"
        End If

        If TextBox1.Text = "235" Then
            TextBox2.Text = "378.20"
        End If

        If TextBox1.Text = "236" Then
            TextBox2.Text = "379.81"
        End If

        If TextBox1.Text = "237" Then
            TextBox2.Text = "381.41"
        End If

        If TextBox1.Text = "238" Then
            TextBox2.Text = "383.02"
        End If

        If TextBox1.Text = "239" Then
            TextBox2.Text = "384.63"
        End If

        If TextBox1.Text = "240" Then
            ' 240 × 1.609344 = 386.24256, stored as "386.24".
            TextBox2.Text = "386.24"
        End If

        If TextBox1.Text = "241" Then
            TextBox2.Text = "387.85"
        End If

        If TextBox1.Text = "242" Then
            TextBox2.Text = "389.460"
        End If

        If TextBox1.Text = "243" Then
            TextBox2.Text = "391.07"
        End If

        If TextBox1.Text = "244" Then
            TextBox2.Text = "392.68"
        End If

        If TextBox1.Text = "245" Then
            TextBox2.Text = "394.29"
        End If

        If TextBox1.Text = "246" Then
            TextBox2.Text = "395.90"
        End If

        If TextBox1.Text = "247" Then
            TextBox2.Text = "397.51"
        End If

        If TextBox1.Text = "248" Then
            TextBox2.Text = "399.12"
        End If

        If TextBox1.Text = "249" Then
            TextBox2.Text = "400.73"
        End If

        If TextBox1.Text = "250" Then
            ' 250 × 1.609344 = 402.336, stored as "402.34". From 249 miles on, the results pass
            ' 400, but the limit at the end tests the miles in TextBox1, not these kilometre
            ' values.
            TextBox2.Text = "402.34"
        End If

        If TextBox1.Text = "251" Then
            TextBox2.Text = "403.95"
        End If

        If TextBox1.Text = "252" Then
            TextBox2.Text = "405.55"
        End If

        If TextBox1.Text = "253" Then
            TextBox2.Text = "407.16"
        End If

        If TextBox1.Text = "254" Then
            TextBox2.Text = "408.77"
        End If

        If TextBox1.Text = "255" Then
            TextBox2.Text = "410.38"
        End If

        If TextBox1.Text = "256" Then
            TextBox2.Text = "411.99"
        End If

        If TextBox1.Text = "257" Then
            TextBox2.Text = "413.60"
        End If

        If TextBox1.Text = "258" Then
            TextBox2.Text = "415.21"
        End If

        If TextBox1.Text = "259" Then
            TextBox2.Text = "416.82"
        End If

        If TextBox1.Text = "260" Then
            ' 260 × 1.609344 = 418.42944, stored as "418.43".
            TextBox2.Text = "418.43"
        End If

        If TextBox1.Text = "261" Then
            TextBox2.Text = "420.04"
        End If

        If TextBox1.Text = "262" Then
            TextBox2.Text = "421.65"
        End If

        If TextBox1.Text = "263" Then
            TextBox2.Text = "423.26"
        End If

        If TextBox1.Text = "264" Then
            TextBox2.Text = "424.87"
        End If

        If TextBox1.Text = "265" Then
            TextBox2.Text = "426.48"
        End If

        If TextBox1.Text = "266" Then
            TextBox2.Text = "428.09"
        End If

        If TextBox1.Text = "267" Then
            TextBox2.Text = "429.69"

        End If
        If TextBox1.Text = "268" Then
            TextBox2.Text = "431.30"

        End If
        If TextBox1.Text = "269" Then
            TextBox2.Text = "432.91"

        End If
        If TextBox1.Text = "270" Then
            TextBox2.Text = "434.52"

        End If
        If TextBox1.Text = "271" Then
            TextBox2.Text = "436.13"

        End If
        If TextBox1.Text = "272" Then
            TextBox2.Text = "437.74"

        End If
        If TextBox1.Text = "273" Then
            TextBox2.Text = "439.35"

        End If
        If TextBox1.Text = "274" Then
            TextBox2.Text = "440.96"

        End If
        If TextBox1.Text = "275" Then
            ' 275 × 1.609344 = 442.5696, stored as "442.57".
            TextBox2.Text = "442.57"

        End If
        If TextBox1.Text = "276" Then
            TextBox2.Text = "444.18"

        End If
        If TextBox1.Text = "277" Then
            TextBox2.Text = "445.79"

        End If
        If TextBox1.Text = "278" Then
            TextBox2.Text = "447.40"

        End If

        If TextBox1.Text = "279" Then
            TextBox2.Text = "449.01"

        End If

        If TextBox1.Text = "280" Then
            ' 280 × 1.609344 = 450.61632, stored as "450.62".
            TextBox2.Text = "450.62"

        End If

        If TextBox1.Text = "281" Then
            TextBox2.Text = "452.23"

        End If

        If TextBox1.Text = "282" Then
            TextBox2.Text = "453.84"

        End If

        If TextBox1.Text = "283" Then
            TextBox2.Text = "455.44"

        End If

        If TextBox1.Text = "284" Then
            TextBox2.Text = "457.05"

        End If

        If TextBox1.Text = "285" Then
            TextBox2.Text = "458.66"

        End If

        If TextBox1.Text = "286" Then
            TextBox2.Text = "460.27"

        End If

        If TextBox1.Text = "287" Then
            TextBox2.Text = "461.88"

        End If

        If TextBox1.Text = "288" Then
            TextBox2.Text = "463.49"

        End If

        If TextBox1.Text = "289" Then
            TextBox2.Text = "465.10"

        End If
        If TextBox1.Text = "290" Then
            TextBox2.Text = "466.71"

        End If

        If TextBox1.Text = "291" Then
            TextBox2.Text = "468.32"

        End If
        If TextBox1.Text = "292" Then
            TextBox2.Text = "469.93"

        End If
        If TextBox1.Text = "293" Then
            TextBox2.Text = "471.54"

        End If

        If TextBox1.Text = "294" Then
            TextBox2.Text = "473.15"

        End If

        If TextBox1.Text = "295" Then
            TextBox2.Text = "474.76"

        End If

        If TextBox1.Text = "296" Then
            TextBox2.Text = "476.37"

        End If

        If TextBox1.Text = "297" Then
            TextBox2.Text = "477.98"

        End If

        If TextBox1.Text = "298" Then
            TextBox2.Text = "479.58"

        End If

        If TextBox1.Text = "299" Then
            TextBox2.Text = "481.19"

        End If

        If TextBox1.Text = "300" Then
            ' 300 × 1.609344 = 482.8032, stored as "482.80".
            TextBox2.Text = "482.80"

        End If


        If TextBox1.Text = "301" Then
            TextBox2.Text = "484.41"

        End If


        If TextBox1.Text = "302" Then
            TextBox2.Text = "486.02"

        End If
        If TextBox1.Text = "303" Then
            TextBox2.Text = "487.63"

        End If
        If TextBox1.Text = "304" Then
            TextBox2.Text = "489.24"

        End If
        If TextBox1.Text = "305" Then
            TextBox2.Text = "490.85"

        End If
        If TextBox1.Text = "306" Then
            TextBox2.Text = "492.46"

        End If
        If TextBox1.Text = "307" Then
            TextBox2.Text = "494.07"

        End If
        If TextBox1.Text = "308" Then
            TextBox2.Text = "495.68"

        End If

        If TextBox1.Text = "309" Then
            TextBox2.Text = "497.29"

        End If
        If TextBox1.Text = "310" Then
            ' 310 × 1.609344 = 498.89664, stored as "498.90". The two-place result carries from
            ' 498.89 up to 498.90.
            TextBox2.Text = "498.90"

        End If

        If TextBox1.Text = "311" Then
            TextBox2.Text = "500.51"

        End If
        If TextBox1.Text = "312" Then
            TextBox2.Text = "502.12"

        End If
        If TextBox1.Text = "313" Then
            TextBox2.Text = "503.72"


        End If
        If TextBox1.Text = "314" Then
            TextBox2.Text = "505.33"


        End If
        If TextBox1.Text = "315" Then
            TextBox2.Text = "506.94"


        End If
        If TextBox1.Text = "316" Then
            TextBox2.Text = "508.55"


        End If
        If TextBox1.Text = "317" Then
            TextBox2.Text = "510.16"


        End If
        If TextBox1.Text = "318" Then
            TextBox2.Text = "511.77"


        End If
        If TextBox1.Text = "319" Then
            TextBox2.Text = "513.38"


        End If
        ' The entries for 320 to 342 are repeated further down. The later blocks run after these
        ' and overwrite TextBox2, so any change here must be made in both places.
        If TextBox1.Text = "320" Then
            ' 320 × 1.609344 = 514.99008, stored as "514.99".
            TextBox2.Text = "514.99"


        End If
        If TextBox1.Text = "321" Then
            TextBox2.Text = "516.60"


        End If
        If TextBox1.Text = "322" Then
            TextBox2.Text = "518.21"


        End If
        If TextBox1.Text = "323" Then
            TextBox2.Text = "519.82"


        End If
        If TextBox1.Text = "324" Then
            TextBox2.Text = "521.43"


        End If
        If TextBox1.Text = "325" Then
            TextBox2.Text = "523.04"


        End If

        If TextBox1.Text = "326" Then
            TextBox2.Text = "524.65"


        End If
        If TextBox1.Text = "327" Then
            TextBox2.Text = "526.26"


        End If
        If TextBox1.Text = "328" Then
            TextBox2.Text = "527.86"


        End If
        If TextBox1.Text = "329" Then
            TextBox2.Text = "529.47"


        End If
        If TextBox1.Text = "330" Then
            ' 330 × 1.609344 = 531.08352, stored as "531.08".
            TextBox2.Text = "531.08"


        End If
        If TextBox1.Text = "331" Then
            TextBox2.Text = "532.69"


        End If
        If TextBox1.Text = "332" Then
            TextBox2.Text = "534.30"


        End If
        If TextBox1.Text = "333" Then
            TextBox2.Text = "535.91"


        End If
        If TextBox1.Text = "334" Then
            TextBox2.Text = "537.52"


        End If
        If TextBox1.Text = "335" Then
            TextBox2.Text = "539.13"


        End If
        If TextBox1.Text = "336" Then
            TextBox2.Text = "540.74"


        End If
        If TextBox1.Text = "337" Then
            TextBox2.Text = "542.35"


        End If

        If TextBox1.Text = "338" Then
            TextBox2.Text = "543.96"


        End If
        If TextBox1.Text = "339" Then
            TextBox2.Text = "545.57"


        End If

        If TextBox1.Text = "340" Then
            ' 340 × 1.609344 = 547.17696, stored as "547.18".
            TextBox2.Text = "547.18"


        End If


        If TextBox1.Text = "341" Then
            TextBox2.Text = "548.79"


        End If

        If TextBox1.Text = "342" Then
            TextBox2.Text = "550.40"


        End If
        ' From here down to 342, the entries for 320 onward appear a second time with the same
        ' results. Every block runs, so for these inputs this later copy sets the final value of
        ' TextBox2. An edit to only the earlier copy would not show.
        If TextBox1.Text = "320" Then
            TextBox2.Text = "514.99"


        End If
        If TextBox1.Text = "321" Then
            TextBox2.Text = "516.60"


        End If
        If TextBox1.Text = "322" Then
            TextBox2.Text = "518.21"


        End If
        If TextBox1.Text = "323" Then
            TextBox2.Text = "519.82"


        End If
        If TextBox1.Text = "324" Then
            TextBox2.Text = "521.43"


        End If
        If TextBox1.Text = "325" Then
            TextBox2.Text = "523.04"


        End If

        If TextBox1.Text = "326" Then
            TextBox2.Text = "524.65"


        End If
        If TextBox1.Text = "327" Then
            TextBox2.Text = "526.26"


        End If
        If TextBox1.Text = "328" Then
            TextBox2.Text = "527.86"


        End If
        If TextBox1.Text = "329" Then
            TextBox2.Text = "529.47"


        End If
        If TextBox1.Text = "330" Then
            TextBox2.Text = "531.08"


        End If
        If TextBox1.Text = "331" Then
            TextBox2.Text = "532.69"


        End If
        If TextBox1.Text = "332" Then
            TextBox2.Text = "534.30"


        End If
        If TextBox1.Text = "333" Then
            TextBox2.Text = "535.91"


        End If
        If TextBox1.Text = "334" Then
            TextBox2.Text = "537.52"


        End If
        If TextBox1.Text = "335" Then
            TextBox2.Text = "539.13"


        End If
        If TextBox1.Text = "336" Then
            TextBox2.Text = "540.74"


        End If
        If TextBox1.Text = "337" Then
            TextBox2.Text = "542.35"


        End If

        If TextBox1.Text = "338" Then
            TextBox2.Text = "543.96"


        End If
        If TextBox1.Text = "339" Then
            TextBox2.Text = "545.57"


        End If

        If TextBox1.Text = "340" Then
            TextBox2.Text = "547.18"


        End If


        If TextBox1.Text = "341" Then
            TextBox2.Text = "548.79"


        End If

        If TextBox1.Text = "342" Then
            TextBox2.Text = "550.40"


        End If
        If TextBox1.Text = "343" Then
            ' 343 × 1.609344 = 552.004992, stored as "552.00". The repeated run ends just above,
            ' so from here each key again has a single block, and an edit to one of these entries
            ' takes effect on its own.
            TextBox2.Text = "552.00"


        End If
        If TextBox1.Text = "344" Then
            TextBox2.Text = "553.61"


        End If
        If TextBox1.Text = "345" Then
            TextBox2.Text = "555.22"


        End If
        If TextBox1.Text = "346" Then
            TextBox2.Text = "556.83"


        End If
        If TextBox1.Text = "347" Then
            TextBox2.Text = "558.44"


        End If
        If TextBox1.Text = "348" Then
            TextBox2.Text = "560.05"


        End If
        If TextBox1.Text = "349" Then
            TextBox2.Text = "561.66"


        End If
        If TextBox1.Text = "350" Then
            ' 350 × 1.609344 = 563.2704, stored as "563.27".
            TextBox2.Text = "563.27"


        End If
        If TextBox1.Text = "351" Then
            TextBox2.Text = "564.88"


        End If
        If TextBox1.Text = "352" Then
            TextBox2.Text = "566.49"


        End If
        If TextBox1.Text = "353" Then
            TextBox2.Text = "568.10"


        End If
        If TextBox1.Text = "354" Then
            TextBox2.Text = "569.71"


        End If
        If TextBox1.Text = "355" Then
            TextBox2.Text = "571.32"


        End If
        If TextBox1.Text = "356" Then
            TextBox2.Text = "572.93"


        End If
        If TextBox1.Text = "357" Then
            TextBox2.Text = "574.54"


        End If
        If TextBox1.Text = "358" Then
            TextBox2.Text = "576.15"


        End If
        If TextBox1.Text = "359" Then
            TextBox2.Text = "577.75"


        End If

        If TextBox1.Text = "360" Then
            ' 360 × 1.609344 = 579.36384, stored as "579.36".
            TextBox2.Text = "579.36"


        End If
        If TextBox1.Text = "361" Then
            TextBox2.Text = "580.97"


        End If
        If TextBox1.Text = "362" Then
            TextBox2.Text = "582.58"


        End If


        If TextBox1.Text = "363" Then
            TextBox2.Text = "584.19"


        End If

        If TextBox1.Text = "364" Then
            TextBox2.Text = "585.80"


        End If
        If TextBox1.Text = "365" Then
            ' 365 × 1.609344 = 587.41056, stored as "587.41".
            TextBox2.Text = "587.41"
        End If
        If TextBox1.Text = "366" Then
            TextBox2.Text = "589.02"
        End If

        If TextBox1.Text = "367" Then
            TextBox2.Text = "590.63"
        End If

        If TextBox1.Text = "368" Then
            TextBox2.Text = "592.24"
        End If
        If TextBox1.Text = "369" Then
            TextBox2.Text = "593.85"
        End If
        If TextBox1.Text = "370" Then
            ' 370 × 1.609344 = 595.45728, stored as "595.46".
            TextBox2.Text = "595.46"
        End If
        If TextBox1.Text = "371" Then
            TextBox2.Text = "597.07"
        End If

        If TextBox1.Text = "372" Then
            TextBox2.Text = "598.68"
        End If
        If TextBox1.Text = "373" Then
            TextBox2.Text = "600.29"
        End If


        If TextBox1.Text = "374" Then
            TextBox2.Text = "601.89"
        End If
        If TextBox1.Text = "375" Then
            TextBox2.Text = "603.50"
        End If

        If TextBox1.Text = "376" Then
            TextBox2.Text = "605.11"
        End If
        If TextBox1.Text = "377" Then
            TextBox2.Text = "606.72"
        End If
        If TextBox1.Text = "378" Then
            TextBox2.Text = "608.33"
        End If

        If TextBox1.Text = "379" Then
            TextBox2.Text = "609.94"
        End If
        If TextBox1.Text = "380" Then
            ' 380 × 1.609344 = 611.55072, stored as "611.55".
            TextBox2.Text = "611.55"
        End If
        If TextBox1.Text = "381" Then
            TextBox2.Text = "613.16"
        End If

        If TextBox1.Text = "382" Then
            TextBox2.Text = "614.77"
        End If

        If TextBox1.Text = "383" Then
            TextBox2.Text = "616.38"
        End If

        If TextBox1.Text = "384" Then
            TextBox2.Text = "617.99"
        End If

        If TextBox1.Text = "385" Then
            TextBox2.Text = "619.60"
        End If

        If TextBox1.Text = "386" Then
            TextBox2.Text = "621.21"
        End If

        If TextBox1.Text = "387" Then
            TextBox2.Text = "622.82"
        End If

        If TextBox1.Text = "388" Then
            TextBox2.Text = "624.43"
        End If
        If TextBox1.Text = "389" Then
            TextBox2.Text = "626.03"
        End If
        If TextBox1.Text = "390" Then
            ' 390 × 1.609344 = 627.64416, stored as "627.64".
            TextBox2.Text = "627.64"
        End If
        If TextBox1.Text = "391" Then
            TextBox2.Text = "629.25"
        End If
        If TextBox1.Text = "392" Then
            TextBox2.Text = "630.86"
        End If
        If TextBox1.Text = "393" Then
            TextBox2.Text = "632.47"
        End If
        If TextBox1.Text = "394" Then
            TextBox2.Text = "634.08"
        End If
        If TextBox1.Text = "395" Then
            TextBox2.Text = "635.69"
        End If

        If TextBox1.Text = "396" Then
            TextBox2.Text = "637.30"
        End If
        If TextBox1.Text = "397" Then
            TextBox2.Text = "638.91"
        End If
        If TextBox1.Text = "398" Then
            TextBox2.Text = "640.52"
        End If
        If TextBox1.Text = "399" Then
            ' 399 × 1.609344 = 642.128256, stored as "642.13".
            TextBox2.Text = "642.13"
        End If
        ' The last table entry: 400 × 1.609344 = 643.7376, written as 643.74. It must stay at the
        ' limit checked below.
        If TextBox1.Text = "400" Then
            TextBox2.Text = "643.74"
        End If

        ' This check does not use the table. Val reads the leading number of the text and returns
        ' 0 when there is none, so empty or non-numeric text never gets the message. Val accepts
        ' only a period as the decimal separator and strips spaces, so "400.5" and "4 01" both
        ' count as above 400. For such input no entry matches, so the message appears while
        ' TextBox2 is empty. The limit of 400 must stay equal to the last
        ' table entry and to the text of Label1.
        If Val(TextBox1.Text) > 400 Then
            ' Traces of the check: "401 miles" gives Val 401 and shows the message, while "abc401"
            ' gives 0 and does not. "400" gives 400, which is not above the limit, so it gets the
            ' table result and no message. "-50" gives -50, which matches no key and is below the
            ' limit, so TextBox2 stays empty with no notice. MsgBox is modal, so the handler ends
            ' only after the box is dismissed.
            MsgBox("This software only converts up to the maximum miles of 400 ")
        End If

    End Sub
    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL string goes through the shell, so the page opens
    ''' in the program registered for http links. The call returns without waiting for that program.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The Process object that Start returns is not kept. The call has no Try block, so if
        ' Start throws, for example because no program is registered for the link, the exception
        ' leaves this handler.
        System.Diagnostics.Process.Start("http://www.repairshop.example")

    End Sub
    Private Sub Convert_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The preset handlers follow the miles order, not the button numbers. The miles for each
    ''' button come from its Text in the designer. This is the 500 Miles button: 500 × 1.609344 =
    ''' 804.672, written as 804.67. Results here go to TextBox3, not TextBox2.
    ''' </summary>
    Sub Button3_Click(ByVal sender As Object, ByVal args As EventArgs) Handles Button3.Click
        ' The presets write only TextBox3 and do not clear TextBox2. The two boxes can therefore
        ' show results for different inputs at the same time, one from the typed lookup and one
        ' from the last preset pressed.
        TextBox3.Text = "804.67"
    End Sub

    ''' <summary>
    ''' This method and Button3_Click both handle Button3.Click. This one has an empty body, so on a
    ''' Button3 click TextBox3 gets its value from Button3_Click alone.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    End Sub

    ''' <summary>
    ''' 600 Miles button: 600 × 1.609344 = 965.6064, written as 965.61.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox3.Text = "965.61"
    End Sub

    ''' <summary>
    ''' 700 Miles button: 700 × 1.609344 = 1126.5408, written to one place as 1126.5. From here on
    ''' the presets use one decimal place.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox3.Text = "1126.5"
    End Sub
    ''' <summary>
    ''' 800 Miles button.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' 800 × 1.609344 = 1287.4752, stored as "1287.5". Successive presets are 100 miles apart,
        ' so their exact results differ by 160.9344. After one-place rounding, neighbours differ
        ' by 160.9 or 161.0, as here: 1287.5 − 1126.5 = 161.0.
        TextBox3.Text = "1287.5"
    End Sub
    ''' <summary>
    ''' 900 Miles button.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' 900 × 1.609344 = 1448.4096, stored as "1448.4". The step from 800 is 1448.4 − 1287.5 =
        ' 160.9.
        TextBox3.Text = "1448.4"
    End Sub
    ''' <summary>
    ''' 1000 Miles button: 1000 × 1.609344 = 1609.344, written as 1609.3.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox3.Text = "1609.3"
    End Sub
    ''' <summary>
    ''' 1100 Miles button.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' 1100 × 1.609344 = 1770.2784, stored as "1770.3".
        TextBox3.Text = "1770.3"
    End Sub
    ''' <summary>
    ''' 1200 Miles button.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' 1200 × 1.609344 = 1931.2128, stored as "1931.2".
        TextBox3.Text = "1931.2"
    End Sub
    ''' <summary>
    ''' 1300 Miles button.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' 1300 × 1.609344 = 2092.1472, stored as "2092.1".
        TextBox3.Text = "2092.1"
    End Sub

    ''' <summary>
    ''' 1400 Miles button.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' 1400 × 1.609344 = 2253.0816, stored as "2253.1".
        TextBox3.Text = "2253.1"
    End Sub

    ''' <summary>
    ''' 1500 Miles button.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' 1500 × 1.609344 = 2414.016, stored as "2414.0". The ".0" is kept so that this preset
        ' shows the same one decimal place as its neighbours. That works only because the value is
        ' text.
        TextBox3.Text = "2414.0"
    End Sub
    ''' <summary>
    ''' 1600 Miles button.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' 1600 × 1.609344 = 2574.9504, stored as "2575.0". The one-place result carries into the
        ' units digit.
        TextBox3.Text = "2575.0"
    End Sub
    ''' <summary>
    ''' Button20 is the 1700 Miles button. From 1700 to 2200 the button numbers run downward while
    ''' the miles rise.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' 1700 × 1.609344 = 2735.8848, stored as "2735.9".
        TextBox3.Text = "2735.9"
    End Sub
    ''' <summary>
    ''' Button19 is the 1800 Miles button.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' 1800 × 1.609344 = 2896.8192, stored as "2896.8".
        TextBox3.Text = "2896.8"
    End Sub
    ''' <summary>
    ''' Button18 is the 1900 Miles button.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' 1900 × 1.609344 = 3057.7536, stored as "3057.8".
        TextBox3.Text = "3057.8"
    End Sub
    ''' <summary>
    ''' Button17 is the 2000 Miles button.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' 2000 × 1.609344 = 3218.688, stored as "3218.7".
        TextBox3.Text = "3218.7"
    End Sub

    ''' <summary>
    ''' Button16 is the 2100 Miles button.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' 2100 × 1.609344 = 3379.6224, stored as "3379.6".
        TextBox3.Text = "3379.6"
    End Sub

    ''' <summary>
    ''' Button15 is the 2200 Miles button.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' 2200 × 1.609344 = 3540.5568, stored as "3540.6".
        TextBox3.Text = "3540.6"
    End Sub
    ''' <summary>
    ''' Button26 is the 2300 Miles button. From 2300 to 2800 the numbers count down from 26 to 21.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' 2300 × 1.609344 = 3701.4912, stored as "3701.5".
        TextBox3.Text = "3701.5"
    End Sub

    ''' <summary>
    ''' Button25 is the 2400 Miles button.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' 2400 × 1.609344 = 3862.4256, stored as "3862.4".
        TextBox3.Text = "3862.4"
    End Sub
    ''' <summary>
    ''' Button24 is the 2500 Miles button: 2500 × 1.609344 = 4023.36, written as 4023.4.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        TextBox3.Text = "4023.4"
    End Sub
    ''' <summary>
    ''' Button23 is the 2600 Miles button.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' 2600 × 1.609344 = 4184.2944, stored as "4184.3".
        TextBox3.Text = "4184.3"
    End Sub
    ''' <summary>
    ''' Button22 is the 2700 Miles button.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' 2700 × 1.609344 = 4345.2288, stored as "4345.2".
        TextBox3.Text = "4345.2"
    End Sub
    ''' <summary>
    ''' Button21 is the 2800 Miles button.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' 2800 × 1.609344 = 4506.1632, stored as "4506.2".
        TextBox3.Text = "4506.2"
    End Sub

    ''' <summary>
    ''' Button38 is the 2900 Miles button. From 2900 to 4000 the numbers count down from 38 to 27.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' 2900 × 1.609344 = 4667.0976, stored as "4667.1".
        TextBox3.Text = "4667.1"
    End Sub
    ''' <summary>
    ''' Button37 is the 3000 Miles button.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' 3000 × 1.609344 = 4828.032, stored as "4828.0".
        TextBox3.Text = "4828.0"
    End Sub
    ''' <summary>
    ''' Button36 is the 3100 Miles button.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' 3100 × 1.609344 = 4988.9664, stored as "4989.0". The one-place result carries across the
        ' units digit.
        TextBox3.Text = "4989.0"
    End Sub
    ''' <summary>
    ''' Button35 is the 3200 Miles button.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' 3200 × 1.609344 = 5149.9008, stored as "5149.9".
        TextBox3.Text = "5149.9"
    End Sub
    ''' <summary>
    ''' Button34 is the 3300 Miles button.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' 3300 × 1.609344 = 5310.8352, stored as "5310.8".
        TextBox3.Text = "5310.8"
    End Sub

    ''' <summary>
    ''' Button33 is the 3400 Miles button.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' 3400 × 1.609344 = 5471.7696, stored as "5471.8".
        TextBox3.Text = "5471.8"
    End Sub

    ''' <summary>
    ''' Button32 is the 3500 Miles button.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' 3500 × 1.609344 = 5632.704, stored as "5632.7".
        TextBox3.Text = "5632.7"
    End Sub

    ''' <summary>
    ''' Button31 is the 3600 Miles button.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' 3600 × 1.609344 = 5793.6384, stored as "5793.6".
        TextBox3.Text = "5793.6"
    End Sub

    ''' <summary>
    ''' Button30 is the 3700 Miles button.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' 3700 × 1.609344 = 5954.5728, stored as "5954.6".
        TextBox3.Text = "5954.6"
    End Sub

    ''' <summary>
    ''' Button29 is the 3800 Miles button.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' 3800 × 1.609344 = 6115.5072, stored as "6115.5".
        TextBox3.Text = "6115.5"
    End Sub
    ''' <summary>
    ''' Button28 is the 3900 Miles button.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' 3900 × 1.609344 = 6276.4416, stored as "6276.4".
        TextBox3.Text = "6276.4"
    End Sub
    ''' <summary>
    ''' Button27 is the 4000 Miles button.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' 4000 × 1.609344 = 6437.376, stored as "6437.4". This is ten times the 400-mile table
        ' limit, and 6437.4 is 643.74 × 10 to one place.
        TextBox3.Text = "6437.4"
    End Sub
    ''' <summary>
    ''' Button44 is the 4100 Miles button. From 4100 to 4600 the numbers count down from 44 to 39.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' 4100 × 1.609344 = 6598.3104, stored as "6598.3".
        TextBox3.Text = "6598.3"
    End Sub
    ''' <summary>
    ''' Button43 is the 4200 Miles button.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' 4200 × 1.609344 = 6759.2448, stored as "6759.2".
        TextBox3.Text = "6759.2"
    End Sub
    ''' <summary>
    ''' Button42 is the 4300 Miles button.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' 4300 × 1.609344 = 6920.1792, stored as "6920.2".
        TextBox3.Text = "6920.2"
    End Sub
    ''' <summary>
    ''' Button41 is the 4400 Miles button.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' 4400 × 1.609344 = 7081.1136, stored as "7081.1".
        TextBox3.Text = "7081.1"
    End Sub
    ''' <summary>
    ''' Button40 is the 4500 Miles button.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' 4500 × 1.609344 = 7242.048, stored as "7242.0".
        TextBox3.Text = "7242.0"
    End Sub
    ''' <summary>
    ''' Button39 is the 4600 Miles button, the highest preset: 4600 × 1.609344 = 7402.9824, written
    ''' as 7403.0.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        TextBox3.Text = "7403.0"
    End Sub

    ''' <summary>
    ''' The Exit button. Close raises the form's closing events, so a FormClosing handler could
    ''' still cancel it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' When the form was shown with Show rather than ShowDialog, Close also disposes it and its
        ' controls, so no code may use TextBox1, TextBox2 or TextBox3 after this call.
        Me.Close()
    End Sub

End Class
