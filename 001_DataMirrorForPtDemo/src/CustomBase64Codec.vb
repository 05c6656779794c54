''' <summary>
''' Converts a short string to and from a base64-style text in which each run of up to three input
''' characters becomes four output characters. The code for every output slot is taken from a lookup
''' row chosen by the group's position: group 0 uses row 0, group 1 uses row 1, and so on. Encode
''' and Decode each call FillTables first, which writes the five module-level arrays they share.
''' Encode spreads each character's bits across the four slots and writes "=" (code 61) for slots
''' past the end of the input. Decode searches the same row for each received code, turns the
''' matched column back into bits, and ends a group early at an "=". A round trip works only while
''' both methods use the same row choices and the same column arithmetic.
''' </summary>
Friend Module CustomBase64Codec
    'use 2 dimension forms
    Dim firstCharCodes(6, 23) As Integer
    ''' <summary>
    ''' Rows cover groups 0 to 5 only, and each row has 24 columns. The column packs the first
    ''' character's low two bits times 6 plus bits 4 to 6 of the second character minus 2.
    ''' firstCharCodes, declared just above, has a seventh row so that group 6 can write its first
    ''' character.
    ''' </summary>
    Dim secondCharCodes(5, 23) As Integer
    ''' <summary>
    ''' There are 32 columns per row. The column is the low four bits of the second character times
    ''' 2, plus bit 6 (value 64) of the third character as the lowest column bit.
    ''' </summary>
    Dim thirdCharCodes(5, 31) As Integer
    ''' <summary>
    ''' There are two rows, and the row is group - 2. Groups 2 and 3 use these rows when the third
    ''' character is missing. The column is then the second character's low four bits alone, with no
    ''' extra bit.
    ''' </summary>
    Dim thirdCharPadCodes(1, 15) As Integer
    ''' <summary>
    ''' There are 64 columns per row. Encode picks column (z And 63) - 32, and Decode turns a
    ''' matched column c back into c + 32, plus the 64 carried by the third character.
    ''' </summary>
    Dim fourthCharCodes(5, 63) As Integer

    ''' <summary>
    ''' Writes every entry of the five lookup arrays with fixed character codes. Nothing else in the
    ''' module writes them, so repeated calls rewrite the same contents, and calling it at the start
    ''' of Encode and Decode ensures the tables are full before any lookup. Decode takes the first
    ''' column in a row that matches. Changing an entry therefore changes both the code Encode
    ''' writes and the column Decode recovers, so the round trip must be re-checked after any edit.
    ''' </summary>
    Private Sub FillTables()

        '-- base64 encode/decode

        '-- fill first character array with its character
        firstCharCodes(0, 0) = 57 '9
        firstCharCodes(0, 1) = 56 '8
        firstCharCodes(0, 2) = 47 '/
        firstCharCodes(0, 3) = 43 '+
        firstCharCodes(0, 4) = 53 '5
        firstCharCodes(0, 5) = 52 '4
        firstCharCodes(0, 6) = 55 '7
        firstCharCodes(0, 7) = 54 '6

        firstCharCodes(0, 8) = 108 'l
        firstCharCodes(0, 9) = 107 'k
        firstCharCodes(0, 10) = 110 'n
        firstCharCodes(0, 11) = 109 'm
        firstCharCodes(0, 12) = 104 'h
        firstCharCodes(0, 13) = 103 'g
        firstCharCodes(0, 14) = 106 'j
        firstCharCodes(0, 15) = 105 'i

        firstCharCodes(0, 16) = 116 't
        firstCharCodes(0, 17) = 115 's
        firstCharCodes(0, 18) = 118 'v
        firstCharCodes(0, 19) = 117 'u
        firstCharCodes(0, 20) = 112 'p
        firstCharCodes(0, 21) = 111 'o
        firstCharCodes(0, 22) = 114 'r
        firstCharCodes(0, 23) = 113 'q

        ' Each row is one group's position, so the same first-character bits give a different code
        ' in each group. Row 1 serves input characters 4 to 6.
        firstCharCodes(1, 0) = 89 'Y
        firstCharCodes(1, 1) = 90 'Z
        firstCharCodes(1, 2) = 97 'a
        firstCharCodes(1, 3) = 98 'b
        firstCharCodes(1, 4) = 99 'c
        firstCharCodes(1, 5) = 100 'd
        firstCharCodes(1, 6) = 101 'e
        firstCharCodes(1, 7) = 102 'f

        firstCharCodes(1, 8) = 65 'A
        firstCharCodes(1, 9) = 66 'B
        firstCharCodes(1, 10) = 67 'C
        firstCharCodes(1, 11) = 68 'D
        firstCharCodes(1, 12) = 69 'E
        firstCharCodes(1, 13) = 70 'F
        firstCharCodes(1, 14) = 71 'G
        firstCharCodes(1, 15) = 72 'H

        firstCharCodes(1, 16) = 73 'I
        firstCharCodes(1, 17) = 74 'J
        firstCharCodes(1, 18) = 75 'K
        firstCharCodes(1, 19) = 76 'L
        firstCharCodes(1, 20) = 77 'M
        firstCharCodes(1, 21) = 78 'N
        firstCharCodes(1, 22) = 79 'O
        firstCharCodes(1, 23) = 80 'P

        firstCharCodes(2, 0) = 56 '8
        firstCharCodes(2, 1) = 57 '9
        firstCharCodes(2, 2) = 43 '+
        firstCharCodes(2, 3) = 47 '/
        firstCharCodes(2, 4) = 52 '4
        firstCharCodes(2, 5) = 53 '5
        firstCharCodes(2, 6) = 54 '6
        firstCharCodes(2, 7) = 55 '7

        firstCharCodes(2, 8) = 107 'k
        firstCharCodes(2, 9) = 108 'l
        firstCharCodes(2, 10) = 109 'm
        firstCharCodes(2, 11) = 110 'n
        firstCharCodes(2, 12) = 103 'g
        firstCharCodes(2, 13) = 104 'h
        firstCharCodes(2, 14) = 105 'i
        firstCharCodes(2, 15) = 106 'j

        firstCharCodes(2, 16) = 115 's
        firstCharCodes(2, 17) = 116 't
        firstCharCodes(2, 18) = 117 'u
        firstCharCodes(2, 19) = 118 'v
        firstCharCodes(2, 20) = 111 'o
        firstCharCodes(2, 21) = 112 'p
        firstCharCodes(2, 22) = 113 'q
        firstCharCodes(2, 23) = 114 'r

        firstCharCodes(3, 0) = 103 'g 
        firstCharCodes(3, 1) = 104 'h 
        firstCharCodes(3, 2) = 105 'i
        firstCharCodes(3, 3) = 106 'j 
        firstCharCodes(3, 4) = 107 'k
        firstCharCodes(3, 5) = 108 'l 
        firstCharCodes(3, 6) = 109 'm 
        firstCharCodes(3, 7) = 110 'n 

        firstCharCodes(3, 8) = 52 '4 
        firstCharCodes(3, 9) = 53 '5 
        firstCharCodes(3, 10) = 54 '6 
        firstCharCodes(3, 11) = 55 '7 
        firstCharCodes(3, 12) = 56 '8 
        firstCharCodes(3, 13) = 57 '9 
        firstCharCodes(3, 14) = 43 '+ 
        firstCharCodes(3, 15) = 47 '/ 

        firstCharCodes(3, 16) = 119 'w
        firstCharCodes(3, 17) = 120 'x
        firstCharCodes(3, 18) = 121 'y
        firstCharCodes(3, 19) = 122 'z
        firstCharCodes(3, 20) = 48 '0 
        firstCharCodes(3, 21) = 49 '1 
        firstCharCodes(3, 22) = 50 '2 
        firstCharCodes(3, 23) = 51 '3 


        firstCharCodes(4, 0) = 83 '"S"
        firstCharCodes(4, 1) = 84 '"T"
        firstCharCodes(4, 2) = 81 '"Q"
        firstCharCodes(4, 3) = 82 '"R"
        firstCharCodes(4, 4) = 87 '"W"
        firstCharCodes(4, 5) = 88 '"X"
        firstCharCodes(4, 6) = 85 '"U"
        firstCharCodes(4, 7) = 86 '"V"

        firstCharCodes(4, 8) = 75 '"K"
        firstCharCodes(4, 9) = 76 '"L"
        firstCharCodes(4, 10) = 73 '"I"
        firstCharCodes(4, 11) = 74 '"J"
        firstCharCodes(4, 12) = 79 '"O"
        firstCharCodes(4, 13) = 80 '"P"
        firstCharCodes(4, 14) = 77 '"M"
        firstCharCodes(4, 15) = 78 '"N"

        firstCharCodes(4, 16) = 67 '"C"
        firstCharCodes(4, 17) = 68 '"D"
        firstCharCodes(4, 18) = 65 '"A"
        firstCharCodes(4, 19) = 66 '"B"
        firstCharCodes(4, 20) = 71 '"G"
        firstCharCodes(4, 21) = 72 '"H"
        firstCharCodes(4, 22) = 69 '"E"
        firstCharCodes(4, 23) = 70 '"F"

        firstCharCodes(5, 0) = 67 '"C"
        firstCharCodes(5, 1) = 68 '"D"
        firstCharCodes(5, 2) = 65 '"A"
        firstCharCodes(5, 3) = 66 '"B"
        firstCharCodes(5, 4) = 71 '"G"
        firstCharCodes(5, 5) = 72 '"H"
        firstCharCodes(5, 6) = 69 '"E"
        firstCharCodes(5, 7) = 70 '"F"

        firstCharCodes(5, 8) = 97 '"a"
        firstCharCodes(5, 9) = 98 '"b"
        firstCharCodes(5, 10) = 89 '"Y"
        firstCharCodes(5, 11) = 90 '"Z"
        firstCharCodes(5, 12) = 101 '"e"
        firstCharCodes(5, 13) = 102 '"f"
        firstCharCodes(5, 14) = 99 '"c"
        firstCharCodes(5, 15) = 100 '"d"

        firstCharCodes(5, 16) = 83 '"S"
        firstCharCodes(5, 17) = 84 '"T"
        firstCharCodes(5, 18) = 81 '"Q"
        firstCharCodes(5, 19) = 82 '"R"
        firstCharCodes(5, 20) = 87 '"W"
        firstCharCodes(5, 21) = 88 '"X"
        firstCharCodes(5, 22) = 85 '"U"
        firstCharCodes(5, 23) = 86 '"V"

        ' This row exists only in firstCharCodes. Group 6 starts at input character 19 and is
        ' handled only as a lone trailing character, through Encode's y = 0 path, because the
        ' other arrays stop at row 5.
        firstCharCodes(6, 0) = 55
        firstCharCodes(6, 1) = 54
        firstCharCodes(6, 2) = 53
        firstCharCodes(6, 3) = 52
        firstCharCodes(6, 4) = 47
        firstCharCodes(6, 5) = 43
        firstCharCodes(6, 6) = 57
        firstCharCodes(6, 7) = 56

        firstCharCodes(6, 8) = 106
        firstCharCodes(6, 9) = 105
        firstCharCodes(6, 10) = 104
        firstCharCodes(6, 11) = 103
        firstCharCodes(6, 12) = 110
        firstCharCodes(6, 13) = 109
        firstCharCodes(6, 14) = 108
        firstCharCodes(6, 15) = 107

        firstCharCodes(6, 16) = 114
        firstCharCodes(6, 17) = 113
        firstCharCodes(6, 18) = 112
        firstCharCodes(6, 19) = 111
        firstCharCodes(6, 20) = 118
        firstCharCodes(6, 21) = 117
        firstCharCodes(6, 22) = 116
        firstCharCodes(6, 23) = 115

        ' Columns 0 to 5 of a row are used when the first character's low two bits are 0, columns
        ' 6 to 11 when they are 1, and so on. Within each block of six, the position is bits 4 to
        ' 6 of the second character minus 2. Decode separates the two parts with idx \ 6 and idx
        ' Mod 6.
        secondCharCodes(0, 0) = 74
        secondCharCodes(0, 1) = 73
        secondCharCodes(0, 2) = 80
        secondCharCodes(0, 3) = 79
        secondCharCodes(0, 4) = 78
        secondCharCodes(0, 5) = 77
        secondCharCodes(0, 6) = 90
        secondCharCodes(0, 7) = 89

        secondCharCodes(0, 8) = 102
        secondCharCodes(0, 9) = 101
        secondCharCodes(0, 10) = 100
        secondCharCodes(0, 11) = 99
        secondCharCodes(0, 12) = 112
        secondCharCodes(0, 13) = 111
        secondCharCodes(0, 14) = 118
        secondCharCodes(0, 15) = 117

        secondCharCodes(0, 16) = 116
        secondCharCodes(0, 17) = 115
        secondCharCodes(0, 18) = 53
        secondCharCodes(0, 19) = 52
        secondCharCodes(0, 20) = 47
        secondCharCodes(0, 21) = 43
        secondCharCodes(0, 22) = 57
        secondCharCodes(0, 23) = 56


        secondCharCodes(1, 0) = 71
        secondCharCodes(1, 1) = 72
        secondCharCodes(1, 2) = 65
        secondCharCodes(1, 3) = 66
        secondCharCodes(1, 4) = 67
        secondCharCodes(1, 5) = 68
        secondCharCodes(1, 6) = 87
        secondCharCodes(1, 7) = 88

        secondCharCodes(1, 8) = 81
        secondCharCodes(1, 9) = 82
        secondCharCodes(1, 10) = 83
        secondCharCodes(1, 11) = 84
        secondCharCodes(1, 12) = 109
        secondCharCodes(1, 13) = 110
        secondCharCodes(1, 14) = 103
        secondCharCodes(1, 15) = 104

        secondCharCodes(1, 16) = 105
        secondCharCodes(1, 17) = 106
        secondCharCodes(1, 18) = 50
        secondCharCodes(1, 19) = 51
        secondCharCodes(1, 20) = 119
        secondCharCodes(1, 21) = 120
        secondCharCodes(1, 22) = 121
        secondCharCodes(1, 23) = 122


        secondCharCodes(2, 0) = 50
        secondCharCodes(2, 1) = 51
        secondCharCodes(2, 2) = 119
        secondCharCodes(2, 3) = 120
        secondCharCodes(2, 4) = 121
        secondCharCodes(2, 5) = 122
        secondCharCodes(2, 6) = 109
        secondCharCodes(2, 7) = 110

        secondCharCodes(2, 8) = 103
        secondCharCodes(2, 9) = 104
        secondCharCodes(2, 10) = 105
        secondCharCodes(2, 11) = 106
        secondCharCodes(2, 12) = 87
        secondCharCodes(2, 13) = 88
        secondCharCodes(2, 14) = 81
        secondCharCodes(2, 15) = 82

        secondCharCodes(2, 16) = 83
        secondCharCodes(2, 17) = 84
        secondCharCodes(2, 18) = 71
        secondCharCodes(2, 19) = 72
        secondCharCodes(2, 20) = 65
        secondCharCodes(2, 21) = 66
        secondCharCodes(2, 22) = 67
        secondCharCodes(2, 23) = 68

        secondCharCodes(3, 0) = 121
        secondCharCodes(3, 1) = 122
        secondCharCodes(3, 2) = 48
        secondCharCodes(3, 3) = 49
        secondCharCodes(3, 4) = 50
        secondCharCodes(3, 5) = 51
        secondCharCodes(3, 6) = 105
        secondCharCodes(3, 7) = 106

        secondCharCodes(3, 8) = 107
        secondCharCodes(3, 9) = 108
        secondCharCodes(3, 10) = 109
        secondCharCodes(3, 11) = 110
        secondCharCodes(3, 12) = 83
        secondCharCodes(3, 13) = 84
        secondCharCodes(3, 14) = 85
        secondCharCodes(3, 15) = 86

        secondCharCodes(3, 16) = 87
        secondCharCodes(3, 17) = 88
        secondCharCodes(3, 18) = 67
        secondCharCodes(3, 19) = 68
        secondCharCodes(3, 20) = 69
        secondCharCodes(3, 21) = 70
        secondCharCodes(3, 22) = 71
        secondCharCodes(3, 23) = 72


        secondCharCodes(4, 0) = 115
        secondCharCodes(4, 1) = 116
        secondCharCodes(4, 2) = 113
        secondCharCodes(4, 3) = 114
        secondCharCodes(4, 4) = 111
        secondCharCodes(4, 5) = 112
        secondCharCodes(4, 6) = 56
        secondCharCodes(4, 7) = 57

        secondCharCodes(4, 8) = 54
        secondCharCodes(4, 9) = 55
        secondCharCodes(4, 10) = 52
        secondCharCodes(4, 11) = 53
        secondCharCodes(4, 12) = 77
        secondCharCodes(4, 13) = 78
        secondCharCodes(4, 14) = 75
        secondCharCodes(4, 15) = 76

        secondCharCodes(4, 16) = 73
        secondCharCodes(4, 17) = 74
        secondCharCodes(4, 18) = 99
        secondCharCodes(4, 19) = 100
        secondCharCodes(4, 20) = 97
        secondCharCodes(4, 21) = 98
        secondCharCodes(4, 22) = 89
        secondCharCodes(4, 23) = 90


        secondCharCodes(5, 0) = 75
        secondCharCodes(5, 1) = 76
        secondCharCodes(5, 2) = 77
        secondCharCodes(5, 3) = 78
        secondCharCodes(5, 4) = 79
        secondCharCodes(5, 5) = 80
        secondCharCodes(5, 6) = 97
        secondCharCodes(5, 7) = 98

        secondCharCodes(5, 8) = 99
        secondCharCodes(5, 9) = 100
        secondCharCodes(5, 10) = 101
        secondCharCodes(5, 11) = 102
        secondCharCodes(5, 12) = 113
        secondCharCodes(5, 13) = 114
        secondCharCodes(5, 14) = 115
        secondCharCodes(5, 15) = 116

        secondCharCodes(5, 16) = 117
        secondCharCodes(5, 17) = 118
        secondCharCodes(5, 18) = 54
        secondCharCodes(5, 19) = 55
        secondCharCodes(5, 20) = 56
        secondCharCodes(5, 21) = 57
        secondCharCodes(5, 22) = 43
        secondCharCodes(5, 23) = 47


        ' Even columns carry a third character whose bit 6 is clear, or no third character. Odd
        ' columns carry one whose bit 6 is set. Column \ 2 is the second character's low four
        ' bits, so second 66 with third 97 gives column 2 * 2 + 1 = 5.
        thirdCharCodes(0, 0) = 103
        thirdCharCodes(0, 1) = 104
        thirdCharCodes(0, 2) = 107
        thirdCharCodes(0, 3) = 108
        thirdCharCodes(0, 4) = 111
        thirdCharCodes(0, 5) = 112
        thirdCharCodes(0, 6) = 115
        thirdCharCodes(0, 7) = 116

        thirdCharCodes(0, 8) = 119
        thirdCharCodes(0, 9) = 120
        thirdCharCodes(0, 10) = 48
        thirdCharCodes(0, 11) = 49
        thirdCharCodes(0, 12) = 52
        thirdCharCodes(0, 13) = 53
        thirdCharCodes(0, 14) = 56
        thirdCharCodes(0, 15) = 57

        thirdCharCodes(0, 16) = 65
        thirdCharCodes(0, 17) = 66
        thirdCharCodes(0, 18) = 69
        thirdCharCodes(0, 19) = 70
        thirdCharCodes(0, 20) = 73
        thirdCharCodes(0, 21) = 74
        thirdCharCodes(0, 22) = 77
        thirdCharCodes(0, 23) = 78

        thirdCharCodes(0, 24) = 81
        thirdCharCodes(0, 25) = 82
        thirdCharCodes(0, 26) = 85
        thirdCharCodes(0, 27) = 86
        thirdCharCodes(0, 28) = 89
        thirdCharCodes(0, 29) = 90
        thirdCharCodes(0, 30) = 99
        thirdCharCodes(0, 31) = 100


        thirdCharCodes(1, 0) = 79
        thirdCharCodes(1, 1) = 80
        thirdCharCodes(1, 2) = 75
        thirdCharCodes(1, 3) = 76
        thirdCharCodes(1, 4) = 71
        thirdCharCodes(1, 5) = 72
        thirdCharCodes(1, 6) = 67
        thirdCharCodes(1, 7) = 68

        thirdCharCodes(1, 8) = 101
        thirdCharCodes(1, 9) = 102
        thirdCharCodes(1, 10) = 97
        thirdCharCodes(1, 11) = 98
        thirdCharCodes(1, 12) = 87
        thirdCharCodes(1, 13) = 88
        thirdCharCodes(1, 14) = 83
        thirdCharCodes(1, 15) = 84

        thirdCharCodes(1, 16) = 117
        thirdCharCodes(1, 17) = 118
        thirdCharCodes(1, 18) = 113
        thirdCharCodes(1, 19) = 114
        thirdCharCodes(1, 20) = 109
        thirdCharCodes(1, 21) = 110
        thirdCharCodes(1, 22) = 105
        thirdCharCodes(1, 23) = 106

        thirdCharCodes(1, 24) = 43
        thirdCharCodes(1, 25) = 47
        thirdCharCodes(1, 26) = 54
        thirdCharCodes(1, 27) = 55
        thirdCharCodes(1, 28) = 50
        thirdCharCodes(1, 29) = 51
        thirdCharCodes(1, 30) = 121
        thirdCharCodes(1, 31) = 122


        thirdCharCodes(2, 0) = 114
        thirdCharCodes(2, 1) = 113
        thirdCharCodes(2, 2) = 118
        thirdCharCodes(2, 3) = 117
        thirdCharCodes(2, 4) = 106
        thirdCharCodes(2, 5) = 105
        thirdCharCodes(2, 6) = 110
        thirdCharCodes(2, 7) = 109

        thirdCharCodes(2, 8) = 55
        thirdCharCodes(2, 9) = 54
        thirdCharCodes(2, 10) = 47
        thirdCharCodes(2, 11) = 43
        thirdCharCodes(2, 12) = 122
        thirdCharCodes(2, 13) = 121
        thirdCharCodes(2, 14) = 51
        thirdCharCodes(2, 15) = 50

        thirdCharCodes(2, 16) = 76
        thirdCharCodes(2, 17) = 75
        thirdCharCodes(2, 18) = 80
        thirdCharCodes(2, 19) = 79
        thirdCharCodes(2, 20) = 68
        thirdCharCodes(2, 21) = 67
        thirdCharCodes(2, 22) = 72
        thirdCharCodes(2, 23) = 71

        thirdCharCodes(2, 24) = 98
        thirdCharCodes(2, 25) = 97
        thirdCharCodes(2, 26) = 102
        thirdCharCodes(2, 27) = 101
        thirdCharCodes(2, 28) = 84
        thirdCharCodes(2, 29) = 83
        thirdCharCodes(2, 30) = 88
        thirdCharCodes(2, 31) = 87


        thirdCharCodes(3, 0) = 104
        thirdCharCodes(3, 1) = 103
        thirdCharCodes(3, 2) = 108
        thirdCharCodes(3, 3) = 107
        thirdCharCodes(3, 4) = 112
        thirdCharCodes(3, 5) = 111
        thirdCharCodes(3, 6) = 116
        thirdCharCodes(3, 7) = 115

        thirdCharCodes(3, 8) = 120
        thirdCharCodes(3, 9) = 119
        thirdCharCodes(3, 10) = 49
        thirdCharCodes(3, 11) = 48
        thirdCharCodes(3, 12) = 53
        thirdCharCodes(3, 13) = 52
        thirdCharCodes(3, 14) = 57
        thirdCharCodes(3, 15) = 56

        thirdCharCodes(3, 16) = 66
        thirdCharCodes(3, 17) = 65
        thirdCharCodes(3, 18) = 70
        thirdCharCodes(3, 19) = 69
        thirdCharCodes(3, 20) = 74
        thirdCharCodes(3, 21) = 73
        thirdCharCodes(3, 22) = 78
        thirdCharCodes(3, 23) = 77

        thirdCharCodes(3, 24) = 82
        thirdCharCodes(3, 25) = 81
        thirdCharCodes(3, 26) = 86
        thirdCharCodes(3, 27) = 85
        thirdCharCodes(3, 28) = 90
        thirdCharCodes(3, 29) = 89
        thirdCharCodes(3, 30) = 100
        thirdCharCodes(3, 31) = 99


        thirdCharCodes(4, 0) = 70
        thirdCharCodes(4, 1) = 69
        thirdCharCodes(4, 2) = 66
        thirdCharCodes(4, 3) = 65
        thirdCharCodes(4, 4) = 78
        thirdCharCodes(4, 5) = 77
        thirdCharCodes(4, 6) = 74
        thirdCharCodes(4, 7) = 73

        thirdCharCodes(4, 8) = 86
        thirdCharCodes(4, 9) = 85
        thirdCharCodes(4, 10) = 82
        thirdCharCodes(4, 11) = 81
        thirdCharCodes(4, 12) = 100
        thirdCharCodes(4, 13) = 99
        thirdCharCodes(4, 14) = 90
        thirdCharCodes(4, 15) = 89

        thirdCharCodes(4, 16) = 108
        thirdCharCodes(4, 17) = 107
        thirdCharCodes(4, 18) = 104
        thirdCharCodes(4, 19) = 103
        thirdCharCodes(4, 20) = 116
        thirdCharCodes(4, 21) = 115
        thirdCharCodes(4, 22) = 112
        thirdCharCodes(4, 23) = 111

        thirdCharCodes(4, 24) = 49
        thirdCharCodes(4, 25) = 48
        thirdCharCodes(4, 26) = 120
        thirdCharCodes(4, 27) = 119
        thirdCharCodes(4, 28) = 57
        thirdCharCodes(4, 29) = 56
        thirdCharCodes(4, 30) = 53
        thirdCharCodes(4, 31) = 52


        thirdCharCodes(5, 0) = 78
        thirdCharCodes(5, 1) = 77
        thirdCharCodes(5, 2) = 74
        thirdCharCodes(5, 3) = 73
        thirdCharCodes(5, 4) = 70
        thirdCharCodes(5, 5) = 69
        thirdCharCodes(5, 6) = 66
        thirdCharCodes(5, 7) = 65

        thirdCharCodes(5, 8) = 100
        thirdCharCodes(5, 9) = 99
        thirdCharCodes(5, 10) = 90
        thirdCharCodes(5, 11) = 89
        thirdCharCodes(5, 12) = 86
        thirdCharCodes(5, 13) = 85
        thirdCharCodes(5, 14) = 82
        thirdCharCodes(5, 15) = 81

        thirdCharCodes(5, 16) = 116
        thirdCharCodes(5, 17) = 115
        thirdCharCodes(5, 18) = 112
        thirdCharCodes(5, 19) = 111
        thirdCharCodes(5, 20) = 108
        thirdCharCodes(5, 21) = 107
        thirdCharCodes(5, 22) = 104
        thirdCharCodes(5, 23) = 103

        thirdCharCodes(5, 24) = 57
        thirdCharCodes(5, 25) = 56
        thirdCharCodes(5, 26) = 53
        thirdCharCodes(5, 27) = 52
        thirdCharCodes(5, 28) = 49
        thirdCharCodes(5, 29) = 48
        thirdCharCodes(5, 30) = 120
        thirdCharCodes(5, 31) = 119

        ' Row 0 serves group 2 and row 1 serves group 3. The 16 columns are the second character's
        ' low four bits directly, because no third character contributes a bit.
        thirdCharPadCodes(0, 0) = 77
        thirdCharPadCodes(0, 1) = 73
        thirdCharPadCodes(0, 2) = 69
        thirdCharPadCodes(0, 3) = 65
        thirdCharPadCodes(0, 4) = 99
        thirdCharPadCodes(0, 5) = 89
        thirdCharPadCodes(0, 6) = 85
        thirdCharPadCodes(0, 7) = 81

        thirdCharPadCodes(0, 8) = 115
        thirdCharPadCodes(0, 9) = 111
        thirdCharPadCodes(0, 10) = 107
        thirdCharPadCodes(0, 11) = 103
        thirdCharPadCodes(0, 12) = 56
        thirdCharPadCodes(0, 13) = 52
        thirdCharPadCodes(0, 14) = 48
        thirdCharPadCodes(0, 15) = 119


        thirdCharPadCodes(1, 0) = 111
        thirdCharPadCodes(1, 1) = 115
        thirdCharPadCodes(1, 2) = 103
        thirdCharPadCodes(1, 3) = 107
        thirdCharPadCodes(1, 4) = 52
        thirdCharPadCodes(1, 5) = 56
        thirdCharPadCodes(1, 6) = 119
        thirdCharPadCodes(1, 7) = 48

        thirdCharPadCodes(1, 8) = 73
        thirdCharPadCodes(1, 9) = 77
        thirdCharPadCodes(1, 10) = 65
        thirdCharPadCodes(1, 11) = 69
        thirdCharPadCodes(1, 12) = 89
        thirdCharPadCodes(1, 13) = 99
        thirdCharPadCodes(1, 14) = 81
        thirdCharPadCodes(1, 15) = 85


        '--  fourthCharCodes converts the "Cypher Forms" to values between 0 and 63.

        '-- notice that this array has 64 values and needs 6 bits 
        fourthCharCodes(0, 0) = 86
        ' When bit 5 of the third character is set, Encode's column (z And 63) - 32 falls in 0 to
        ' 31. Decode rebuilds the character as column + 32 plus the bit-6 value read from the
        ' third character.
        fourthCharCodes(0, 1) = 85
        fourthCharCodes(0, 2) = 88
        fourthCharCodes(0, 3) = 87
        fourthCharCodes(0, 4) = 82
        fourthCharCodes(0, 5) = 81
        fourthCharCodes(0, 6) = 84
        fourthCharCodes(0, 7) = 83

        fourthCharCodes(0, 8) = 100
        fourthCharCodes(0, 9) = 99
        fourthCharCodes(0, 10) = 102
        fourthCharCodes(0, 11) = 101
        fourthCharCodes(0, 12) = 90
        fourthCharCodes(0, 13) = 89
        fourthCharCodes(0, 14) = 98
        fourthCharCodes(0, 15) = 97

        fourthCharCodes(0, 16) = 70
        fourthCharCodes(0, 17) = 69
        fourthCharCodes(0, 18) = 72
        fourthCharCodes(0, 19) = 71
        fourthCharCodes(0, 20) = 66
        fourthCharCodes(0, 21) = 65
        fourthCharCodes(0, 22) = 68
        fourthCharCodes(0, 23) = 67

        fourthCharCodes(0, 24) = 78
        fourthCharCodes(0, 25) = 77
        fourthCharCodes(0, 26) = 80
        fourthCharCodes(0, 27) = 79
        fourthCharCodes(0, 28) = 74
        fourthCharCodes(0, 29) = 73
        fourthCharCodes(0, 30) = 76
        fourthCharCodes(0, 31) = 75


        fourthCharCodes(0, 32) = 49
        fourthCharCodes(0, 33) = 48
        fourthCharCodes(0, 34) = 51
        fourthCharCodes(0, 35) = 50
        fourthCharCodes(0, 36) = 120
        fourthCharCodes(0, 37) = 119
        fourthCharCodes(0, 38) = 122
        fourthCharCodes(0, 39) = 121

        fourthCharCodes(0, 40) = 57
        fourthCharCodes(0, 41) = 56
        fourthCharCodes(0, 42) = 47
        fourthCharCodes(0, 43) = 43
        fourthCharCodes(0, 44) = 53
        fourthCharCodes(0, 45) = 52
        fourthCharCodes(0, 46) = 55
        fourthCharCodes(0, 47) = 54


        fourthCharCodes(0, 48) = 108
        fourthCharCodes(0, 49) = 107
        fourthCharCodes(0, 50) = 110
        fourthCharCodes(0, 51) = 109
        fourthCharCodes(0, 52) = 104
        fourthCharCodes(0, 53) = 103
        fourthCharCodes(0, 54) = 106
        fourthCharCodes(0, 55) = 105

        fourthCharCodes(0, 56) = 116
        fourthCharCodes(0, 57) = 115
        fourthCharCodes(0, 58) = 118
        fourthCharCodes(0, 59) = 117
        fourthCharCodes(0, 60) = 112
        fourthCharCodes(0, 61) = 111
        fourthCharCodes(0, 62) = 114
        fourthCharCodes(0, 63) = 113


        fourthCharCodes(1, 0) = 50
        fourthCharCodes(1, 1) = 51
        fourthCharCodes(1, 2) = 48
        fourthCharCodes(1, 3) = 49
        fourthCharCodes(1, 4) = 121
        fourthCharCodes(1, 5) = 122
        fourthCharCodes(1, 6) = 119
        fourthCharCodes(1, 7) = 120

        fourthCharCodes(1, 8) = 43
        fourthCharCodes(1, 9) = 47
        fourthCharCodes(1, 10) = 56
        fourthCharCodes(1, 11) = 57
        fourthCharCodes(1, 12) = 54
        fourthCharCodes(1, 13) = 55
        fourthCharCodes(1, 14) = 52
        fourthCharCodes(1, 15) = 53

        fourthCharCodes(1, 16) = 109
        fourthCharCodes(1, 17) = 110
        fourthCharCodes(1, 18) = 107
        fourthCharCodes(1, 19) = 108
        fourthCharCodes(1, 20) = 105
        fourthCharCodes(1, 21) = 106
        fourthCharCodes(1, 22) = 103
        fourthCharCodes(1, 23) = 104

        fourthCharCodes(1, 24) = 117
        fourthCharCodes(1, 25) = 118
        fourthCharCodes(1, 26) = 115
        fourthCharCodes(1, 27) = 116
        fourthCharCodes(1, 28) = 113
        fourthCharCodes(1, 29) = 114
        fourthCharCodes(1, 30) = 111
        fourthCharCodes(1, 31) = 112


        fourthCharCodes(1, 32) = 87
        fourthCharCodes(1, 33) = 88
        fourthCharCodes(1, 34) = 85
        fourthCharCodes(1, 35) = 86
        fourthCharCodes(1, 36) = 83
        fourthCharCodes(1, 37) = 84
        fourthCharCodes(1, 38) = 81
        fourthCharCodes(1, 39) = 82

        fourthCharCodes(1, 40) = 101
        fourthCharCodes(1, 41) = 102
        fourthCharCodes(1, 42) = 99
        fourthCharCodes(1, 43) = 100
        fourthCharCodes(1, 44) = 97
        fourthCharCodes(1, 45) = 98
        fourthCharCodes(1, 46) = 89
        fourthCharCodes(1, 47) = 90

        fourthCharCodes(1, 48) = 71
        fourthCharCodes(1, 49) = 72
        fourthCharCodes(1, 50) = 69
        fourthCharCodes(1, 51) = 70
        fourthCharCodes(1, 52) = 67
        fourthCharCodes(1, 53) = 68
        fourthCharCodes(1, 54) = 65
        fourthCharCodes(1, 55) = 66

        fourthCharCodes(1, 56) = 79
        fourthCharCodes(1, 57) = 80
        fourthCharCodes(1, 58) = 77
        fourthCharCodes(1, 59) = 78
        fourthCharCodes(1, 60) = 75
        fourthCharCodes(1, 61) = 76
        fourthCharCodes(1, 62) = 73
        fourthCharCodes(1, 63) = 74


        fourthCharCodes(2, 0) = 71
        fourthCharCodes(2, 1) = 72
        fourthCharCodes(2, 2) = 69
        fourthCharCodes(2, 3) = 70
        fourthCharCodes(2, 4) = 67
        fourthCharCodes(2, 5) = 68
        fourthCharCodes(2, 6) = 65
        fourthCharCodes(2, 7) = 66

        fourthCharCodes(2, 8) = 79
        fourthCharCodes(2, 9) = 80
        fourthCharCodes(2, 10) = 77
        fourthCharCodes(2, 11) = 78
        fourthCharCodes(2, 12) = 75
        fourthCharCodes(2, 13) = 76
        fourthCharCodes(2, 14) = 73
        fourthCharCodes(2, 15) = 74

        fourthCharCodes(2, 16) = 87
        fourthCharCodes(2, 17) = 88
        fourthCharCodes(2, 18) = 85
        fourthCharCodes(2, 19) = 86
        fourthCharCodes(2, 20) = 83
        fourthCharCodes(2, 21) = 84
        fourthCharCodes(2, 22) = 81
        fourthCharCodes(2, 23) = 82

        fourthCharCodes(2, 24) = 101
        fourthCharCodes(2, 25) = 102
        fourthCharCodes(2, 26) = 99
        fourthCharCodes(2, 27) = 100
        fourthCharCodes(2, 28) = 97
        fourthCharCodes(2, 29) = 98
        fourthCharCodes(2, 30) = 89
        fourthCharCodes(2, 31) = 90

        fourthCharCodes(2, 32) = 109
        fourthCharCodes(2, 33) = 110
        fourthCharCodes(2, 34) = 107
        fourthCharCodes(2, 35) = 108
        fourthCharCodes(2, 36) = 105
        fourthCharCodes(2, 37) = 106
        fourthCharCodes(2, 38) = 103
        fourthCharCodes(2, 39) = 104

        fourthCharCodes(2, 40) = 117
        fourthCharCodes(2, 41) = 118
        fourthCharCodes(2, 42) = 115
        fourthCharCodes(2, 43) = 116
        fourthCharCodes(2, 44) = 113
        fourthCharCodes(2, 45) = 114
        fourthCharCodes(2, 46) = 111
        fourthCharCodes(2, 47) = 112


        fourthCharCodes(2, 48) = 50
        fourthCharCodes(2, 49) = 51
        fourthCharCodes(2, 50) = 48
        fourthCharCodes(2, 51) = 49
        fourthCharCodes(2, 52) = 121
        fourthCharCodes(2, 53) = 122
        fourthCharCodes(2, 54) = 119
        fourthCharCodes(2, 55) = 120

        fourthCharCodes(2, 56) = 43
        fourthCharCodes(2, 57) = 47
        fourthCharCodes(2, 58) = 56
        fourthCharCodes(2, 59) = 57
        fourthCharCodes(2, 60) = 54
        fourthCharCodes(2, 61) = 55
        fourthCharCodes(2, 62) = 52
        fourthCharCodes(2, 63) = 53


        fourthCharCodes(3, 0) = 100
        fourthCharCodes(3, 1) = 99
        fourthCharCodes(3, 2) = 102
        fourthCharCodes(3, 3) = 101
        fourthCharCodes(3, 4) = 90
        fourthCharCodes(3, 5) = 89
        fourthCharCodes(3, 6) = 98
        fourthCharCodes(3, 7) = 97

        fourthCharCodes(3, 8) = 86
        fourthCharCodes(3, 9) = 85
        fourthCharCodes(3, 10) = 88
        fourthCharCodes(3, 11) = 87
        fourthCharCodes(3, 12) = 82
        fourthCharCodes(3, 13) = 81
        fourthCharCodes(3, 14) = 84
        fourthCharCodes(3, 15) = 83

        fourthCharCodes(3, 16) = 78
        fourthCharCodes(3, 17) = 77
        fourthCharCodes(3, 18) = 80
        fourthCharCodes(3, 19) = 79
        fourthCharCodes(3, 20) = 74
        fourthCharCodes(3, 21) = 73
        fourthCharCodes(3, 22) = 76
        fourthCharCodes(3, 23) = 75

        fourthCharCodes(3, 24) = 70
        fourthCharCodes(3, 25) = 69
        fourthCharCodes(3, 26) = 72
        fourthCharCodes(3, 27) = 71
        fourthCharCodes(3, 28) = 66
        fourthCharCodes(3, 29) = 65
        fourthCharCodes(3, 30) = 68
        fourthCharCodes(3, 31) = 67


        fourthCharCodes(3, 32) = 57
        fourthCharCodes(3, 33) = 56
        fourthCharCodes(3, 34) = 47
        fourthCharCodes(3, 35) = 43
        fourthCharCodes(3, 36) = 53
        fourthCharCodes(3, 37) = 52
        fourthCharCodes(3, 38) = 55
        fourthCharCodes(3, 39) = 54

        fourthCharCodes(3, 40) = 49
        fourthCharCodes(3, 41) = 48
        fourthCharCodes(3, 42) = 51
        fourthCharCodes(3, 43) = 50
        fourthCharCodes(3, 44) = 120
        fourthCharCodes(3, 45) = 119
        fourthCharCodes(3, 46) = 122
        fourthCharCodes(3, 47) = 121

        fourthCharCodes(3, 48) = 116
        fourthCharCodes(3, 49) = 115
        fourthCharCodes(3, 50) = 118
        fourthCharCodes(3, 51) = 117
        fourthCharCodes(3, 52) = 112
        fourthCharCodes(3, 53) = 111
        fourthCharCodes(3, 54) = 114
        fourthCharCodes(3, 55) = 113

        fourthCharCodes(3, 56) = 108
        fourthCharCodes(3, 57) = 107
        fourthCharCodes(3, 58) = 110
        fourthCharCodes(3, 59) = 109
        fourthCharCodes(3, 60) = 104
        fourthCharCodes(3, 61) = 103
        fourthCharCodes(3, 62) = 106
        fourthCharCodes(3, 63) = 105


        fourthCharCodes(4, 0) = 121
        fourthCharCodes(4, 1) = 122
        fourthCharCodes(4, 2) = 119
        fourthCharCodes(4, 3) = 120
        fourthCharCodes(4, 4) = 50
        fourthCharCodes(4, 5) = 51
        fourthCharCodes(4, 6) = 48
        fourthCharCodes(4, 7) = 49

        fourthCharCodes(4, 8) = 54
        fourthCharCodes(4, 9) = 55
        fourthCharCodes(4, 10) = 52
        fourthCharCodes(4, 11) = 53
        fourthCharCodes(4, 12) = 43
        fourthCharCodes(4, 13) = 47
        fourthCharCodes(4, 14) = 56
        fourthCharCodes(4, 15) = 57

        fourthCharCodes(4, 16) = 105
        fourthCharCodes(4, 17) = 106
        fourthCharCodes(4, 18) = 103
        fourthCharCodes(4, 19) = 104
        fourthCharCodes(4, 20) = 109
        fourthCharCodes(4, 21) = 110
        fourthCharCodes(4, 22) = 107
        fourthCharCodes(4, 23) = 108

        fourthCharCodes(4, 24) = 113
        fourthCharCodes(4, 25) = 114
        fourthCharCodes(4, 26) = 111
        fourthCharCodes(4, 27) = 112
        fourthCharCodes(4, 28) = 117
        fourthCharCodes(4, 29) = 118
        fourthCharCodes(4, 30) = 115
        fourthCharCodes(4, 31) = 116


        fourthCharCodes(4, 32) = 83
        fourthCharCodes(4, 33) = 84
        fourthCharCodes(4, 34) = 81
        fourthCharCodes(4, 35) = 82
        fourthCharCodes(4, 36) = 87
        fourthCharCodes(4, 37) = 88
        fourthCharCodes(4, 38) = 85
        fourthCharCodes(4, 39) = 86

        fourthCharCodes(4, 40) = 97
        fourthCharCodes(4, 41) = 98
        fourthCharCodes(4, 42) = 89
        fourthCharCodes(4, 43) = 90
        fourthCharCodes(4, 44) = 101
        fourthCharCodes(4, 45) = 102
        fourthCharCodes(4, 46) = 99
        fourthCharCodes(4, 47) = 100

        fourthCharCodes(4, 48) = 67
        fourthCharCodes(4, 49) = 68
        fourthCharCodes(4, 50) = 65
        fourthCharCodes(4, 51) = 66
        fourthCharCodes(4, 52) = 71
        fourthCharCodes(4, 53) = 72
        fourthCharCodes(4, 54) = 69
        fourthCharCodes(4, 55) = 70

        fourthCharCodes(4, 56) = 75
        fourthCharCodes(4, 57) = 76
        fourthCharCodes(4, 58) = 73
        fourthCharCodes(4, 59) = 74
        fourthCharCodes(4, 60) = 79
        fourthCharCodes(4, 61) = 80
        fourthCharCodes(4, 62) = 77
        fourthCharCodes(4, 63) = 78

        fourthCharCodes(5, 0) = 86
        fourthCharCodes(5, 1) = 85
        fourthCharCodes(5, 2) = 88
        fourthCharCodes(5, 3) = 87
        fourthCharCodes(5, 4) = 82
        fourthCharCodes(5, 5) = 81
        fourthCharCodes(5, 6) = 84
        fourthCharCodes(5, 7) = 83

        fourthCharCodes(5, 8) = 100
        fourthCharCodes(5, 9) = 99
        fourthCharCodes(5, 10) = 102
        fourthCharCodes(5, 11) = 101
        fourthCharCodes(5, 12) = 90
        fourthCharCodes(5, 13) = 89
        fourthCharCodes(5, 14) = 98
        fourthCharCodes(5, 15) = 97

        fourthCharCodes(5, 16) = 70
        fourthCharCodes(5, 17) = 69
        fourthCharCodes(5, 18) = 72
        fourthCharCodes(5, 19) = 71
        fourthCharCodes(5, 20) = 66
        fourthCharCodes(5, 21) = 65
        fourthCharCodes(5, 22) = 68
        fourthCharCodes(5, 23) = 67

        fourthCharCodes(5, 24) = 78
        fourthCharCodes(5, 25) = 77
        fourthCharCodes(5, 26) = 80
        fourthCharCodes(5, 27) = 79
        fourthCharCodes(5, 28) = 74
        fourthCharCodes(5, 29) = 73
        fourthCharCodes(5, 30) = 76
        fourthCharCodes(5, 31) = 75


        fourthCharCodes(5, 32) = 49
        fourthCharCodes(5, 33) = 48
        fourthCharCodes(5, 34) = 51
        fourthCharCodes(5, 35) = 50
        fourthCharCodes(5, 36) = 120
        fourthCharCodes(5, 37) = 119
        fourthCharCodes(5, 38) = 122
        fourthCharCodes(5, 39) = 121

        fourthCharCodes(5, 40) = 57
        fourthCharCodes(5, 41) = 56
        fourthCharCodes(5, 42) = 47
        fourthCharCodes(5, 43) = 43
        fourthCharCodes(5, 44) = 53
        fourthCharCodes(5, 45) = 52
        fourthCharCodes(5, 46) = 55
        fourthCharCodes(5, 47) = 54

        fourthCharCodes(5, 48) = 108
        fourthCharCodes(5, 49) = 107
        fourthCharCodes(5, 50) = 110
        fourthCharCodes(5, 51) = 109
        fourthCharCodes(5, 52) = 104
        fourthCharCodes(5, 53) = 103
        fourthCharCodes(5, 54) = 106
        fourthCharCodes(5, 55) = 105

        fourthCharCodes(5, 56) = 116
        fourthCharCodes(5, 57) = 115
        fourthCharCodes(5, 58) = 118
        fourthCharCodes(5, 59) = 117
        fourthCharCodes(5, 60) = 112
        fourthCharCodes(5, 61) = 111
        fourthCharCodes(5, 62) = 114
        fourthCharCodes(5, 63) = 113

    End Sub

    ''' <summary>
    ''' Rebuilds the original characters from text written by Encode, four characters at a time,
    ''' using the group number as the table row. Recovered codes go into values from slot 1 upward,
    ''' and outCount always names the last slot written. A group stops after one character when its
    ''' third character is "=" or when it is group 6, and after two characters when its fourth is
    ''' "=". Otherwise it yields three characters. The input length is expected to be a multiple of
    ''' four, as Encode writes it.
    ''' </summary>
    Public Function Decode(text As String) As String

        Dim idx As Integer
        Dim outCount As Integer

        Dim group As Integer

        ' Slots 1 to 19 are used. Six full groups give 18 characters and group 6 adds at most one,
        ' so 19 is the most outCount can reach.
        Dim values(19) As Integer
        ' The tables must be filled before the searches below, since every decoded value comes
        ' from a column match.
        FillTables()
        Dim result As String = String.Empty
        Dim char2 As Integer
        Dim char3 As Integer
        Dim pos As Integer
        Dim char4 As Integer

        Dim length As Integer = Len(text)

        ' CInt(length / 4) is the number of four-character groups. It is exact for the lengths
        ' Encode produces, 4 to 28.
        Dim groupCount As Integer
        Dim char1 As Integer

        ' Len gives 0 for an empty or Nothing input, so no group is read, outCount stays 0 and the
        ' result is empty.
        If length Then

            '-- get count of groups of four characters
            groupCount = CInt(length / 4)

            '-- Read Encoded Text 4 characters Convert to three native bytes
            '-- Note that the shifting of the bits is done using division ( \ ) and multiplication
            '-- if a "=" is seen then minor other fixes are made

            outCount = 0
            ' The group number doubles as the row index into every table. It must match the group
            ' number Encode used for the same four characters.
            For group = 0 To groupCount - 1

                '-- point array pointer to start of encoded group of bytes
                pos = group * 4

                '-- Read four characters Ascii values
                '-- store in variables mainly to avoid confusion
                char1 = Asc(Mid(text, pos + 1, 1))
                ' Mid is 1-based, so positions pos + 1 to pos + 4 are this group's four
                ' characters.
                char2 = Asc(Mid(text, pos + 2, 1))
                char3 = Asc(Mid(text, pos + 3, 1))
                char4 = Asc(Mid(text, pos + 4, 1))

                '-- First Scan first character array for ascii of first character
                outCount = outCount + 1
                ' The matched column plus 8, times 4, restores bits 2 to 6 of the first original
                ' character: column 16 gives (16 + 8) * 4 = 96. An unmatched code leaves the slot
                ' at 0 from the freshly created array.
                For idx = 0 To 23
                    If char1 = firstCharCodes(group, idx) Then
                        '-- Save number*4
                        values(outCount) = (idx + 8) * 4
                        Exit For
                    End If
                Next

                '-- Check for equal sign
                If char3 = 61 Then

                    ' A "=" in third place means the group had no second character. The second
                    ' code then carries only the first character's low two bits, as one of the
                    ' codes 65, 81, 103 or 119 that Encode writes for that case. Any other code is
                    ' read as 3.
                    Select Case char2

                        Case 65
                            idx = 0
                        Case 81
                            idx = 1
                        Case 103
                            idx = 2
                        Case Else
                            idx = 3

                    End Select

                    '-- Fix the 2 bit numbers to represent proper place values
                    If group = 4 Then

                        ' Group 4 writes its codes in a different order, and this undoes it.
                        ' Encode writes 103 for bits 0, which maps to idx 2 here, and 2 - 2 + 0 =
                        ' 0. Encode writes 65 for bits 2, which maps to idx 0, and 2 - 0 + 0 = 2.
                        idx = 2 - (idx And 2) + (idx And 1)

                    ElseIf (group = 2) Or (group = 3) Or (group = 6) Then

                        ' Groups 2, 3 and 6 write their codes in reverse order. Encode writes 119
                        ' for bits 0, which falls to Case Else as idx 3, and 2 - 2 + (1 - 1) = 0.
                        ' Encode writes 65 for bits 3, which is idx 0, and 2 - 0 + 1 = 3.
                        idx = 2 - (idx And 2) + (1 - (idx And 1))
                    End If

                    ' The low two bits are added to the value already shifted from the first
                    ' character, so 96 + 1 = 97.
                    values(outCount) = values(outCount) + idx

                Else

                    '-- Translate the second character using a second array

                    idx = 0
                    ' Searches the group's 24 columns and leaves the matched column in idx. The
                    ' step after the group-6 check reuses that idx through ((idx Mod 6) + 2) * 16
                    ' to restore bits 4 to 6 of the second character. Column 8 gives 8 \ 6 = 1
                    ' here and later (2 + 2) * 16 = 64. With no match, idx ends at 24, adds 0 here
                    ' and later gives 32.
                    While idx < 24

                        If char2 = secondCharCodes(group, idx) Then
                            ' -- divide by six to get value to represent 2 bits
                            values(outCount) = values(outCount) + idx \ 6
                            Exit While
                        End If
                        idx = idx + 1
                    End While

                End If

                '-- Check to see if finished
                If (group = 6) OrElse (char3 = 61) Then Exit For

                '-- get lower four bits from left place values
                outCount = outCount + 1

                ' -- save modulus of six
                values(outCount) = ((idx Mod 6) + 2) * 16


                ' The pad table is searched only when the fourth character is "=" in group 2 or 3.
                ' Every other group looks in thirdCharCodes, even when the fourth character is
                ' "=".
                If (char4 = 61) And ((group = 2) Or (group = 3)) Then

                    ' The slot already holds bits 4 to 6 of the second character from the Mod 6
                    ' step, and the column found here supplies the other four bits.
                    For idx = 0 To 15
                        ' The row is group - 2 here, so group 2 reads row 0 and group 3 reads row
                        ' 1. The matched column is added as the low four bits.
                        If char3 = thirdCharPadCodes(group - 2, idx) Then
                            ' A pad column is the full low four bits, so it is added without
                            ' halving: column 2 on top of 96 gives 98.
                            values(outCount) = values(outCount) + idx
                            Exit For
                        End If
                    Next
                Else

                    '-- Here third character low order bits are converted to 
                    '-- a value between 0 and 15
                    For idx = 0 To 31
                        ' The column is halved to get the second character's low four bits. Its
                        ' lowest bit stays in idx, because the next output slot uses idx And 1 as
                        ' bit 6 of the third character. If nothing matches, idx ends at 32, which
                        ' contributes 0 to both.
                        If char3 = thirdCharCodes(group, idx) Then
                            ' Column 5 gives 5 \ 2 = 2, so 64 + 2 = 66.
                            values(outCount) = values(outCount) + idx \ 2
                            Exit For
                        End If
                    Next
                End If

                ' A "=" in fourth place means the original group had no third character, so it
                ' ends with two. The pad branch is taken only when char4 is 61, so it always ends
                ' here, and its column never feeds the bit-6 step below.
                If char4 = 61 Then Exit For

                '-- shift the lower order bit to the high order
                outCount = outCount + 1
                ' This is reached only after a thirdCharCodes search, so idx And 1 is the bit
                ' Encode took from z And 64. Here it is placed at 64.
                values(outCount) = (idx And 1) * 64

                '-- compare to array of 64 values again find index of value
                For idx = 0 To 63
                    ' If no column matches, the slot keeps only the 64 or 0 taken from the third
                    ' character.
                    If char4 = fourthCharCodes(group, idx) Then

                        ' Adds the matched column plus 32 on top of the bit from the third
                        ' character. Column 1 with that bit set gives 64 + 1 + 32 = 97.
                        values(outCount) = values(outCount) + idx + 32

                        Exit For

                    End If
                Next

            Next

        End If

        '-- Return value is string
        result = String.Empty

        ' Slots are read from 1 to outCount in the order written. When outCount is 0 the loop does
        ' not run and the result is empty.
        For idx = 1 To outCount

            ' For a recovered value of 64, the string returned by
            ' StringLookup.GetString(676591984) is appended instead of Chr(64). Every other value
            ' goes through Chr.
            If values(idx) = 64 Then
                result += StringLookup.GetString(676591984)
            Else
                result += Chr(values(idx))
            End If

        Next

        Return result


    End Function

    ''' <summary>
    ''' Packs each run of up to three input characters into four output characters, choosing every
    ''' output code from the table row for that group's position. x, y and z hold the first, second
    ''' and third character codes of the group, with 0 standing for a missing one. The four slots
    ''' carry bits 2 to 6 of x; the low two bits of x with bits 4 to 6 of y; the low four bits of y
    ''' with bit 6 of z; and bits 0 to 5 of z. Bit 7 of a character is never carried. Missing
    ''' characters become "=" in the third and fourth slots, which is how Decode finds a group's
    ''' end.
    ''' </summary>
    Public Function Encode(text As String) As String

        Dim idx As Integer
        Dim group As Integer
        Dim outIdx As Integer
        Dim y As Integer
        Dim z As Integer
        ' There are 29 slots. Seven groups of four codes fill indices 0 to 27.
        Dim encodedChars(28) As Integer

        Dim length As Integer
        Dim pos As Integer
        ' There are 20 slots, one per input character, filled from index 0. Group g reads indices
        ' 3g to 3g + 2, so group 6 starts at index 18.
        Dim sourceChars(19) As Integer

        Dim result As String


        ' Fills the shared lookup arrays before the first lookup below.
        FillTables()

        result = String.Empty.ToString()

        '-- Get length of passed value
        length = Len(text)

        ' blanks are allowed

        ' outIdx will point to the end of the encoded array
        outIdx = -1


        '-- Read all of the input characters into an array
        Dim x As Integer
        Dim encoded As String
        ' 1 + (length - 1) \ 3 rounds up: 1 to 3 characters make one group, 4 make two and 19 make
        ' seven.
        Dim groupCount As Integer
        ' An empty or Nothing input has length 0, so no group is written, outIdx stays -1 and the
        ' result is empty. Otherwise y is read only when pos + 2 <= length and z only when pos + 3
        ' <= length. Indices past the input are therefore never read, and a missing character is
        ' left as 0.
        If length Then

            '-- three bytes of input converted to four characters
            groupCount = 1 + ((length - 1) \ 3)


            '-- save original Ascii characters into an array
            For idx = 1 To length
                '-- decrement index from one to make looping easier
                sourceChars(idx - 1) = Asc(Mid(text, idx, 1))
            Next


            '-- Loop for groups of four  convert all in groups of three
            For group = 0 To groupCount - 1

                ' the starting point in the three byte chunks
                pos = group * 3

                ' put first byte value of three byte chunk into variable x
                x = 0 + sourceChars(pos)

                '--  if second byte in this in range get it into y 
                If pos + 2 <= length Then

                    ' put the value of the second byte in y
                    y = 0 + sourceChars(pos + 1)

                    '--  if third byte in this in range get it into z 
                    If pos + 3 <= length Then

                        ' put the value of the third byte in z
                        z = 0 + sourceChars(pos + 2)
                    Else

                        ' set z to 0
                        z = 0
                    End If

                Else

                    ' set y to 0
                    y = 0
                    ' set z to 0
                    z = 0
                End If

                '--  Now x, y, and z have first, second, and third byte values respectively 

                ' increment write index
                outIdx = outIdx + 1

                'search for first character
                idx = firstCharCodes(group, ((x And 124) \ 4) - 8)

                ' The column stored here is bits 2 to 6 of x minus 8, so x And 124 must be at
                ' least 32 to land in 0 to 23. For x = 97, (96 \ 4) - 8 = 16, and Decode turns
                ' column 16 back into (16 + 8) * 4 = 96.
                encodedChars(outIdx) = idx

                ' Get two low order bits of the first byte
                idx = x And 3

                '-- decide if end of incoming stream
                If y = 0 Then

                    '-- This point means at end of string and zero values are used to fill out
                    If (group = 2) Or (group = 3) Or (group = 6) Then

                        ' With y = 0 the second slot carries only x's low two bits, as one of four
                        ' fixed codes whose order depends on the group. Groups 2, 3 and 6 use 119,
                        ' 103, 81 and 65 for 0 to 3, which Decode reverses with its second
                        ' place-value formula. A second character whose code is 0 takes this path
                        ' as well, the same as a missing one.
                        If idx = 0 Then
                            '-- "w"
                            idx = 119
                        ElseIf idx = 1 Then
                            '-- "g"
                            idx = 103
                        ElseIf idx = 2 Then
                            '-- "Q"
                            idx = 81
                        ElseIf idx = 3 Then
                            '-- "A"
                            idx = 65
                        End If
                    ElseIf group = 4 Then
                        '-- for character three group - 4 is used
                        If idx = 0 Then
                            '-- "g"
                            idx = 103
                        ElseIf idx = 1 Then
                            '-- "w"
                            idx = 119
                        ElseIf idx = 2 Then
                            '-- "A"
                            idx = 65
                        ElseIf idx = 3 Then
                            '-- "Q"
                            idx = 81
                        End If

                    Else

                        ' Groups 0, 1 and 5 use 65, 81, 103 and 119 for low bits 0 to 3. Decode's
                        ' Select Case maps these straight back with no adjustment. Group 4, above,
                        ' uses 103, 119, 65 and 81.
                        If idx = 0 Then
                            '-- "A"
                            idx = 65
                        ElseIf idx = 1 Then
                            '-- "Q"
                            idx = 81
                        ElseIf idx = 2 Then
                            '-- "g"
                            idx = 103
                        ElseIf idx = 3 Then
                            '-- "w"
                            idx = 119
                        End If
                    End If
                Else

                    ' -- store 6 * idx ( two bits substitutions )
                    idx = idx * 6
                    ' The column is (x And 3) * 6 plus bits 4 to 6 of y minus 2. (y And 112) must
                    ' therefore be at least 32 to stay inside the block of six. For x = 97 and y =
                    ' 66 it is 1 * 6 + (64 \ 16 - 2) = 8, which Decode splits into 8 \ 6 = 1 and 8
                    ' Mod 6 = 2.
                    idx = idx + (((y And 112) \ 16) - 2)

                    'Search for second character
                    idx = secondCharCodes(group, idx)

                End If

                'save second character
                outIdx = outIdx + 1

                encodedChars(outIdx) = idx


                '--  find third character from low order four bits of y
                If y Then

                    ' Groups 2 and 3 with no third character take their third slot from
                    ' thirdCharPadCodes, using only y's four low bits. Every other case uses
                    ' thirdCharCodes with bit 6 of z as the lowest column bit, which is 0 when z
                    ' is missing. Decode makes the same choice from the group number and whether
                    ' the fourth character is "=".
                    If (z = 0) And ((group = 2) Or (group = 3)) Then
                        '-- Convert four bit number to its cypher value and save
                        idx = y And 15
                        ' Group 2 reads row 0 and group 3 reads row 1. For y = 98, the column is
                        ' 98 And 15 = 2.
                        idx = thirdCharPadCodes(group - 2, idx)
                    Else

                        '-- Get four low order bits from second and top one from third byte
                        '-- multiply low order four bits by two
                        '-- shift the high order bit into the low order
                        idx = ((y And 15) * 2) + ((z And 64) \ 64)
                        ' For y = 66 and z = 97 the column is (2 * 2) + (64 \ 64) = 5. Decode
                        ' reads 5 \ 2 = 2 for y and 5 And 1 = 1 for bit 6 of z.
                        idx = thirdCharCodes(group, idx)
                    End If
                Else

                    '-- place =
                    idx = 61
                End If

                '-- use cypher form buffer to save new form
                outIdx = outIdx + 1
                ' When y is 0 this slot holds 61, the "=" that tells Decode only the first
                ' character existed and makes it stop after one value.
                encodedChars(outIdx) = idx

                '--  Using remaining six bits from third byte
                If z Then
                    ' The column is bits 0 to 5 of z minus 32. It falls in 0 to 31 when bit 5 of z
                    ' is set. For z = 97, (97 And 63) - 32 = 1, and Decode rebuilds 64 + 1 + 32 =
                    ' 97.
                    idx = (z And 63) - 32
                    idx = fourthCharCodes(group, idx)
                Else

                    ' -- place equal sign
                    idx = 61
                End If

                'use Cypher format  buffer to save new form
                outIdx = outIdx + 1

                '-- save fourth character
                encodedChars(outIdx) = idx


            Next

        End If

        '-- Return value is string
        result = String.Empty

        ' The codes are emitted in the order written. outIdx is the last index used, so an input
        ' that produced no groups (outIdx = -1) runs no iterations.
        For idx = 0 To outIdx
            result += Chr(encodedChars(idx))
        Next

        encoded = result

        Return encoded

    End Function
End Module
