Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the labels, panel size and menu texts from Today and TimeOfDay on each tick. Every
    ''' day lookup keys on Today.DayOfYear (1 to 365, or 366), and Today.Year Mod 4 = 1 picks one of
    ''' two table sets.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' fullHeight is the form height before the trim for empty rows. Each of the 16
        ' combinations of Form5's four check boxes has its own branch in the layout block, and
        ' every branch assigns it, so the height step never reads it unset. The value falls with
        ' the number of rows shown: 240 for four, 205 for three, 175 for two, 145 for one and 125
        ' for none.
        Dim fullHeight As Integer
        ' nabor holds the Persian Nabor word on the days the festival table marks, and stays empty
        ' on all other days. It is joined with feast into Label6. In English that exact text is
        ' matched back to a Latin spelling, so the literal here and the case there must stay
        ' identical.
        Dim nabor As String
        ' feast is filled by the same Select Case as nabor. A day that is both a festival and a
        ' Nabor day gets one combined literal in feast, not a value in each string.
        Dim feast As String
        ' planetaryDay gets the weekday's planetary name. It starts empty, but the weekday Select
        ' Case has one case for each of the seven DayOfWeek values, so it is always replaced
        ' before Label10 reads it.
        Dim planetaryDay As String = ""
        ' zoroastrianMonthEnglish is the month part of Label5 when English is checked. It carries
        ' the same two-digit number as zoroastrianMonth except during Panje.
        Dim zoroastrianMonthEnglish As String
        ' weekdayPersian is the Persian weekday name in parentheses. Label12 shows it alone, and
        ' Label10 shows it after planetaryDay whenever Persian is selected.
        Dim weekdayPersian As String
        ' zoroastrianDay is the day of the Zoroastrian month as text: 01 to 30, or a Panje day
        ' number. It is the first part of Label5 in both languages.
        Dim zoroastrianDay As String
        ' zoroastrianMonth is the month part of Label5 when Persian is selected.
        Dim zoroastrianMonth As String
        ' feastEnglish is the Latin spelling of Label6's Persian text. It is filled only in
        ' English and then written over Label6.
        Dim feastEnglish As String
        ' "1" stays only if no case below matches today's day. The same holds for hijriDay and
        ' for zoroastrianMonth and zoroastrianDay further down.
        Dim hijriMonth As String = "1"

        ' hijriMonth and hijriDay are joined with the Persian solar year into Label9, day first.
        Dim hijriDay As String = "1"
        ' Starting these at an empty string matters for Label6. On a day that no festival case
        ' lists, Label6.Text becomes empty, and the height and visibility steps then hide that row
        ' and shorten the form.
        nabor = ""
        feast = ""
        weekdayPersian = ""
        'گاهشمار روزانه
        Select Case Today.DayOfWeek
            ' In Persian the language block shows both strings in Label10. English replaces
            ' Label10 with weekdayEnglish from the second weekday Select Case. Some planetary
            ' literals end in a space, which then sits just before the joining space.
            Case DayOfWeek.Monday
                planetaryDay = "مهشید "
                weekdayPersian = "(دوشنبه)"
            Case DayOfWeek.Tuesday
                weekdayPersian = "(سه شنبه)"
                planetaryDay = "بهرام شید"
            Case DayOfWeek.Wednesday
                weekdayPersian = "(چهارشنبه)"
                planetaryDay = "تیرشید "
            Case DayOfWeek.Thursday
                weekdayPersian = "(پنجشنبه)"
                planetaryDay = "اورمزد شید"
            Case DayOfWeek.Friday
                weekdayPersian = "(آدینه)"
                planetaryDay = "ناهید شید"
            Case DayOfWeek.Saturday
                weekdayPersian = "(شنبه)"
                planetaryDay = "کیوان شید"
            Case DayOfWeek.Sunday
                weekdayPersian = "(یکشنبه)"
                planetaryDay = "مهر شید "
        End Select
        ' Label12 gets the weekday alone. Label10 gets both strings here and is written again in
        ' the language block below.
        Label12.Text = weekdayPersian
        Label10.Text = planetaryDay & " " & weekdayPersian
        '''''''''''''''''''''''''''''''''''''گاه شمار زرتشتی

        If Today.Year Mod 4 = 1 Then
            ' Persian solar month number. Months 01 to 06 take 31 days each (80 to 110, 111 to 141
            ' and so on), months 07 to 09 take 30 from 266 to 355, and month 10 runs across the
            ' year end.
            Select Case Today.DayOfYear

                ' Example: DayOfYear 100 falls in 80 To 110, so hijriMonth is "01". The day table
                ' below gives "21 " for the same day, so Label9 begins "21  / 01 /".
                Case 80 To 110
                    hijriMonth = "01"
                Case 111 To 141
                    hijriMonth = "02"
                Case 142 To 172
                    hijriMonth = "03"
                Case 173 To 203
                    hijriMonth = "04"
                Case 204 To 234
                    hijriMonth = "05"
                Case 235 To 265
                    hijriMonth = "06"
                Case 266 To 295
                    hijriMonth = "07"
                Case 296 To 325
                    hijriMonth = "08"
                Case 326 To 355
                    hijriMonth = "09"
                Case 356 To 366
                    hijriMonth = "10"
                ' Month 10 is split over two ranges because it crosses DayOfYear 1. In this branch
                ' it ends at 19, one day earlier than in the Else branch, so month 11 starts at
                ' 20.
                Case 1 To 19
                    hijriMonth = "10"
                ' Months 11 and 12 take 30 days each here, 20 to 49 and 50 to 79. Month 01
                ' therefore starts the day after, at DayOfYear 80, the same start as in the other
                ' year branch.
                Case 20 To 49
                    hijriMonth = "11"
                Case 50 To 79
                    hijriMonth = "12"

            End Select

            ' Persian solar day of the month, using the same zero-based index: 79 is DayOfYear 80,
            ' day 01 of month 01. The trailing spaces in some literals are part of the displayed
            ' text.
            Select Case Today.DayOfYear - 1
                ' Each row lists the index of one day number in all twelve months, in order from
                ' month 11 to month 10. Here 19 and 49 open months 11 and 12, and 79 through 355
                ' open months 01 to 10. For DayOfYear 100 the index is 99, which sits in the "21 "
                ' row, and 99 - 79 + 1 = 21 agrees.
                Case 19, 49, 79, 110, 141, 172, 203, 234, 265, 295, 325, 355
                    hijriDay = "01 "
                Case 20, 50, 80, 111, 142, 173, 204, 235, 266, 296, 326, 356
                    hijriDay = "02 "
                Case 21, 51, 81, 112, 143, 174, 205, 236, 267, 297, 327, 357
                    hijriDay = "03 "
                Case 22, 52, 82, 113, 144, 175, 206, 237, 268, 298, 328, 358
                    hijriDay = "04 "
                Case 23, 53, 83, 114, 145, 176, 207, 238, 269, 299, 329, 359
                    hijriDay = "05 "
                Case 24, 54, 84, 115, 146, 177, 208, 239, 270, 300, 330, 360
                    hijriDay = "06 "
                Case 25, 55, 85, 116, 147, 178, 209, 240, 271, 301, 331, 361
                    hijriDay = "07 "
                Case 26, 56, 86, 117, 148, 179, 210, 241, 272, 302, 332, 362
                    hijriDay = "08 "
                Case 27, 57, 87, 118, 149, 180, 211, 242, 273, 303, 333, 363
                    hijriDay = "09 "
                Case 28, 58, 88, 119, 150, 181, 212, 243, 274, 304, 334, 364
                    hijriDay = "10"
                ' Index 365 occurs only on DayOfYear 366, the eleventh day of month 10, since 356
                ' to 366 are days 01 to 11. Index 0, DayOfYear 1, then carries on with 12 in the
                ' next row.
                Case 29, 59, 89, 120, 151, 182, 213, 244, 275, 305, 335, 365
                    hijriDay = "11"
                Case 0, 30, 60, 90, 121, 152, 183, 214, 245, 276, 306, 336
                    hijriDay = "12"
                Case 1, 31, 61, 91, 122, 153, 184, 215, 246, 277, 307, 337
                    hijriDay = "13"
                Case 2, 32, 62, 92, 123, 154, 185, 216, 247, 278, 308, 338
                    hijriDay = "14"
                Case 3, 33, 63, 93, 124, 155, 186, 217, 248, 279, 309, 339
                    hijriDay = "15 "
                Case 4, 34, 64, 94, 125, 156, 187, 218, 249, 280, 310, 340
                    hijriDay = "16"
                Case 5, 35, 65, 95, 126, 157, 188, 219, 250, 281, 311, 341
                    hijriDay = "17 "
                Case 6, 36, 66, 96, 127, 158, 189, 220, 251, 282, 312, 342
                    hijriDay = "18 "
                Case 7, 37, 67, 97, 128, 159, 190, 221, 252, 283, 313, 343
                    hijriDay = "19 "
                Case 8, 38, 68, 98, 129, 160, 191, 222, 253, 284, 314, 344
                    hijriDay = "20 "
                Case 9, 39, 69, 99, 130, 161, 192, 223, 254, 285, 315, 345
                    hijriDay = "21 "
                Case 10, 40, 70, 100, 131, 162, 193, 224, 255, 286, 316, 346
                    hijriDay = "22 "
                Case 11, 41, 71, 101, 132, 163, 194, 225, 256, 287, 317, 347
                    hijriDay = "23 "
                Case 12, 42, 72, 102, 133, 164, 195, 226, 257, 288, 318, 348
                    hijriDay = "24 "
                Case 13, 43, 73, 103, 134, 165, 196, 227, 258, 289, 319, 349
                    hijriDay = "25 "
                Case 14, 44, 74, 104, 135, 166, 197, 228, 259, 290, 320, 350
                    hijriDay = "26 "
                Case 15, 45, 75, 105, 136, 167, 198, 229, 260, 291, 321, 351
                    hijriDay = "27 "
                Case 16, 46, 76, 106, 137, 168, 199, 230, 261, 292, 322, 352
                    hijriDay = "28 "
                Case 17, 47, 77, 107, 138, 169, 200, 231, 262, 293, 323, 353
                    hijriDay = "29"
                Case 18, 48, 78, 108, 139, 170, 201, 232, 263, 294, 324, 354
                    hijriDay = "30"
                ' Only months 01 to 06 have a 31st day, so this row has six values, indexes 109 to
                ' 264 in steps of 31.
                Case 109, 140, 171, 202, 233, 264
                    hijriDay = "31"
            End Select
            'ماه زرتشتی
            Select Case Today.DayOfYear - 4
                ' The four Nabor rows line up with four day names in this branch's Label4 table.
                ' In the first row, 41 + 4 = DayOfYear 45, index 44, a Vahman day. The second row
                ' lands on Maah (21 + 4 = 25, index 24), the third on Goush (27, index 26) and the
                ' fourth on Raam (4, index 3). The Vahman days at DayOfYear 15 and 81 are left out
                ' of the first row because they take the combined Bahmangan and Nowruz literals
                ' further down.
                Case 41, 107, 137, 167, 197, 227, 257, 287, 317, 347
                    nabor = "نـَبــُر"
                Case 21, 51, 87, 117, 147, 177, 207, 237, 267, 297, 327, 357
                    nabor = "نـَبــُر"
                Case 23, 53, 89, 119, 149, 179, 209, 239, 269, 299, 329, 359
                    nabor = "نـَبــُر"
                Case 0, 30, 60, 96, 126, 156, 186, 216, 246, 276, 306, 336
                    nabor = "نـَبــُر"
                ' Most month festivals fall on the day whose Label4 name equals the month name.
                ' Here 94 + 4 = DayOfYear 98, index 97, the Farvardin row of the Label4 table,
                ' inside the month that runs from 80 to 109. Esphandgan follows the same pattern
                ' with the Sepandarmazd day: 44 + 4 = 48, index 47.
                Case 94
                    feast = "فروردینگان"
                Case 108
                    feast = "اَردیبهشتگان"
                Case 141
                    feast = "خوردادگان"
                Case 178
                    feast = "تیرگان"
                Case 202
                    feast = "اَمردادگان"
                Case 229
                    feast = "شهریورگان"
                Case 271
                    feast = "مهرگان"
                Case 295
                    feast = "آبانگان"
                Case 324
                    feast = "آذرگان"
                ' Deygan is listed on four days, DayOfYear 6, 350, 357 and 364. These are the Dey
                ' month days named Dey be Din, Ourmazd, Dey be Azar and Dey be Mehr.
                Case 2, 346, 353, 360
                    feast = "دیگان"
                ' 11 + 4 = DayOfYear 15, index 14, the first Vahman day of Bahman (14 to 43). It
                ' is also a Nabor day, so one literal carries both words, and the English step
                ' splits it over two lines.
                Case 11
                    feast = "بهمنگان - نـَبـُر"
                Case 44
                    feast = "اسپندگان"
                ' Nowruz covers DayOfYear 80 to 84, and 81 also carries Nabor.
                Case 76, 78, 79, 80
                    feast = "نوروز"
                Case 77
                    feast = "نوروز - نـَبـُر"
            End Select
        Else
            ' Else branch, which covers every year whose Year Mod 4 is not 1.
            Select Case Today.DayOfYear
                ' The month ranges from 80 up repeat the other branch exactly. Only months 10 to
                ' 12 differ, before DayOfYear 80.
                Case 80 To 110
                    hijriMonth = "01"
                Case 111 To 141
                    hijriMonth = "02"
                Case 142 To 172
                    hijriMonth = "03"
                Case 173 To 203
                    hijriMonth = "04"
                Case 204 To 234
                    hijriMonth = "05"
                Case 235 To 265
                    hijriMonth = "06"
                Case 266 To 295
                    hijriMonth = "07"
                Case 296 To 325
                    hijriMonth = "08"
                Case 326 To 355
                    hijriMonth = "09"
                Case 356 To 366
                    hijriMonth = "10"
                ' Month 10 ends one day later here, at 20. Month 11 is therefore 21 to 50, and
                ' month 12 has 29 days, 51 to 79.
                Case 1 To 20
                    hijriMonth = "10"
                Case 21 To 50
                    hijriMonth = "11"
                Case 51 To 79
                    hijriMonth = "12"

            End Select

            ' Below index 79 every row is one index higher than in the other branch. Month 11 day
            ' 01 is index 20 (DayOfYear 21), and month 12 day 01 is index 50. From 79 on the rows
            ' agree, so only the dates before DayOfYear 80 move.
            Select Case Today.DayOfYear - 1
                Case 20, 50, 79, 110, 141, 172, 203, 234, 265, 295, 325, 355
                    hijriDay = "01 "
                Case 21, 51, 80, 111, 142, 173, 204, 235, 266, 296, 326, 356
                    hijriDay = "02 "
                Case 22, 52, 81, 112, 143, 174, 205, 236, 267, 297, 327, 357
                    hijriDay = "03 "
                Case 23, 53, 82, 113, 144, 175, 206, 237, 268, 298, 328, 358
                    hijriDay = "04 "
                Case 24, 54, 83, 114, 145, 176, 207, 238, 269, 299, 329, 359
                    hijriDay = "05 "
                Case 25, 55, 84, 115, 146, 177, 208, 239, 270, 300, 330, 360
                    hijriDay = "06 "
                Case 26, 56, 85, 116, 147, 178, 209, 240, 271, 301, 331, 361
                    hijriDay = "07 "
                Case 27, 57, 86, 117, 148, 179, 210, 241, 272, 302, 332, 362
                    hijriDay = "08 "
                Case 28, 58, 87, 118, 149, 180, 211, 242, 273, 303, 333, 363
                    hijriDay = "09 "
                Case 29, 59, 88, 119, 150, 181, 212, 243, 274, 304, 334, 364
                    hijriDay = "10"
                ' Index 365 (DayOfYear 366) and index 0 (DayOfYear 1) both give 11. In the Mod 4 =
                ' 1 table DayOfYear 365 gives 10, so a year in this branch that follows one of
                ' those years starts at 11.
                Case 0, 30, 60, 89, 120, 151, 182, 213, 244, 275, 305, 335, 365
                    hijriDay = "11"
                Case 1, 31, 61, 90, 121, 152, 183, 214, 245, 276, 306, 336
                    hijriDay = "12"
                Case 2, 32, 62, 91, 122, 153, 184, 215, 246, 277, 307, 337
                    hijriDay = "13"
                Case 3, 33, 63, 92, 123, 154, 185, 216, 247, 278, 308, 338
                    hijriDay = "14"
                Case 4, 34, 64, 93, 124, 155, 186, 217, 248, 279, 309, 339
                    hijriDay = "15 "
                Case 5, 35, 65, 94, 125, 156, 187, 218, 249, 280, 310, 340
                    hijriDay = "16"
                Case 6, 36, 66, 95, 126, 157, 188, 219, 250, 281, 311, 341
                    hijriDay = "17 "
                Case 7, 37, 67, 96, 127, 158, 189, 220, 251, 282, 312, 342
                    hijriDay = "18 "
                Case 8, 38, 68, 97, 128, 159, 190, 221, 252, 283, 313, 343
                    hijriDay = "19 "
                Case 9, 39, 69, 98, 129, 160, 191, 222, 253, 284, 314, 344
                    hijriDay = "20 "
                Case 10, 40, 70, 99, 130, 161, 192, 223, 254, 285, 315, 345
                    hijriDay = "21 "
                Case 11, 41, 71, 100, 131, 162, 193, 224, 255, 286, 316, 346
                    hijriDay = "22 "
                Case 12, 42, 72, 101, 132, 163, 194, 225, 256, 287, 317, 347
                    hijriDay = "23 "
                Case 13, 43, 73, 102, 133, 164, 195, 226, 257, 288, 318, 348
                    hijriDay = "24 "
                Case 14, 44, 74, 103, 134, 165, 196, 227, 258, 289, 319, 349
                    hijriDay = "25 "
                Case 15, 45, 75, 104, 135, 166, 197, 228, 259, 290, 320, 350
                    hijriDay = "26 "
                Case 16, 46, 76, 105, 136, 167, 198, 229, 260, 291, 321, 351
                    hijriDay = "27 "
                Case 17, 47, 77, 106, 137, 168, 199, 230, 261, 292, 322, 352
                    hijriDay = "28 "
                Case 18, 48, 78, 107, 138, 169, 200, 231, 262, 293, 323, 353
                    hijriDay = "29"
                ' Index 78, DayOfYear 79, is day 29 in this branch, so month 12 has no day 30
                ' here. This row holds only 19 and 49, for months 10 and 11, before month 01.
                Case 19, 49, 108, 139, 170, 201, 232, 263, 294, 324, 354
                    hijriDay = "30"
                Case 109, 140, 171, 202, 233, 264
                    hijriDay = "31"
            End Select
            'ماه زرتشتی
            Select Case Today.DayOfYear - 5
                ' Subtracting 5 instead of 4 shifts every value by one day against the other
                ' branch. From DayOfYear 80 on the values here are one lower, so they land on the
                ' same days: 86 + 5 and 87 + 4 are both 91. Below 80, numbers such as 21 and 51
                ' appear in both branches, so those Nabor days fall one day later here, matching
                ' this branch's Label4 table. The other branch's four Nabor rows are merged into
                ' this one case.
                Case 0, 21, 23, 30, 41, 51, 53, 60, 71, 86, 88, 95, 106, 116, 118, 125, 136, 146, 148, 155, 166, 176, 178, 185, 196, 206, 208, 215, 226, 236, 238, 245, 256, 266, 268, 275, 286, 296, 298, 305, 316, 326, 328, 335, 346, 356, 358
                    nabor = "نـَبــُر"
                ' From Farvardingan to Azargan each value is one lower than in the other branch,
                ' so these festivals land on the same DayOfYear in both; for example 93 + 5 = 98.
                ' Values that stay the same, such as 2, 11 and 44, land one day later, in step
                ' with the later month starts before DayOfYear 80.
                Case 93
                    feast = "فروردینگان"
                Case 107
                    feast = "اَردیبهشتگان"
                Case 140
                    feast = "خوردادگان"
                Case 177
                    feast = "تیرگان"
                Case 201
                    feast = "اَمردادگان"
                Case 228
                    feast = "شهریورگان"
                Case 270
                    feast = "مهرگان"
                Case 294
                    feast = "آبانگان"
                Case 323
                    feast = "آذرگان"
                Case 2, 345, 352, 359
                    feast = "دیگان"
                Case 11
                    feast = "بهمنگان - نـَبـُر"
                Case 44
                    feast = "اسپندگان"
                ' Nowruz again covers DayOfYear 80 to 84 (75 + 5 to 79 + 5), and 76 + 5 = 81
                ' carries Nabor. This literal ends with a space, which is why the English step
                ' accepts two Nowruz spellings.
                Case 75, 77, 78, 79
                    feast = "نوروز "
                Case 76
                    feast = "نوروز - نـَبـُر"
                ' The listed values leave both strings empty, as they already are from the start
                ' of the method.
                Case 1, 3, 5, 6, 7, 9, 8, 10, 12, 14, 15, 16, 17, 18, 19, 20, 22, 24, 26, 27, 28, 29, 31, 33, 34, 35, 36, 37, 38, 39, 40, 42, 43, 45, 47, 48, 49, 50, 52, 54, 56, 57, 58, 59, 61, 63, 64, 65, 66, 67, 68, 69, 70, 72, 74, 80, 82, 83, 84, 85, 87, 89, 91, 92, 94, 96, 98, 99, 100, 101, 102, 103, 104, 105, 108, 110, 111, 112, 113, 114, 115, 117, 119, 121, 122, 123, 124, 126, 128, 129, 130, 131, 132, 133, 134, 135, 137, 139, 141, 143, 144, 145, 147, 149, 151, 152, 153, 154, 156, 158, 159, 160, 161, 162, 163, 164, 165, 167, 169, 170, 171, 172, 173, 174, 175, 179, 181, 182, 183, 184, 186, 188, 189, 190, 191, 192, 193, 194, 195, 197, 199, 200, 202, 204, 205, 207, 209, 211, 212, 213, 214, 216, 218, 219, 220, 221, 222, 223, 224, 225, 227, 229, 231, 232, 233, 234, 235, 237, 239, 241, 242, 243, 244, 246, 248, 249, 250, 251, 252, 253, 254, 255, 257, 259, 260, 261, 262, 263, 264, 265, 267, 269, 271, 273, 274, 276, 278, 279, 280, 281, 282, 283, 284, 285, 287, 289, 290, 291, 292, 293, 295, 297, 299, 301, 302, 303, 304, 306, 308, 309, 310, 311, 312, 313, 314, 315, 317, 319, 320, 321, 322, 324, 325, 327, 329, 331, 332, 333, 334, 336, 338, 339, 340, 341, 342, 343, 344, 347, 349, 350, 351, 353, 355, 357
                    feast = ""
                    nabor = ""
            End Select
        End If
        ' The Select Case sets at most one of nabor and feast. The combined strings already carry
        ' both words.
        Label6.Text = nabor & feast

        ' Zoroastrian year: the Gregorian year plus 1737 before day 80, and plus 1738 from day 80
        ' on. For 2025 that is 3762 on day 79 and 3763 on day 80. Label5 and Label9 read this
        ' label further down, so it must be set before them.
        If Today.DayOfYear >= 1 And Today.DayOfYear <= 79 Then
            Label2.Text = Today.Year + 1737
        ElseIf Today.DayOfYear >= 80 And Today.DayOfYear <= 366 Then
            ' Label7 also reads Label2, in both languages, so the year must be in place before the
            ' language block.
            Label2.Text = Today.Year + 1738
        End If
        If Today.Year Mod 4 = 1 Then
            '''''''''''ماه زرتشتی'''''''''

            Select Case Today.DayOfYear
                ' Months here are 30 days each, starting at 80, 110, 140 and so on. For a
                ' DayOfYear d from 80 to 349 the month is (d - 80) \ 30 + 1; for DayOfYear 100
                ' that gives 1, Farvardin.
                Case 80 To 109
                    Label3.Text = "فروردین"
                Case 110 To 139
                    Label3.Text = "اَردیبهشت"
                Case 140 To 169
                    Label3.Text = "خورداد"
                Case 170 To 199
                    Label3.Text = "تیر"
                Case 200 To 229
                    Label3.Text = "اَمرداد"
                Case 230 To 259
                    Label3.Text = "شهریور"
                Case 260 To 289
                    Label3.Text = "مهر"
                Case 290 To 319
                    Label3.Text = "آبان"
                Case 320 To 349
                    Label3.Text = "آذر"
                ' Dey runs from 350 to the year end and continues at days 1 to 13, so 17 + 13 = 30
                ' days.
                Case 350 To 366
                    Label3.Text = "دی"
                Case 1 To 13
                    Label3.Text = "دی"
                Case 14 To 43
                    Label3.Text = "بهمن"
                Case 44 To 73
                    Label3.Text = "اسپند"
                ' Six Panje days here, 74 to 79, matching the six Gatha day names for indexes 73
                ' to 78 below.
                Case 74 To 79
                    Label3.Text = "پنجه"
            End Select
            ' These tables test DayOfYear - 1, so each number is a zero-based day index. Here 79
            ' means DayOfYear 80, the first day of Farvardin, named Ourmazd. Each row places one
            ' of the 30 day names at the same offset in every 30-day month.
            Select Case Today.DayOfYear - 1
                Case 13, 43, 79, 109, 139, 169, 199, 229, 259, 289, 319, 349
                    Label4.Text = "اورمزد"
                Case 14, 44, 80, 110, 140, 170, 200, 230, 260, 290, 320, 350
                    Label4.Text = "وَهمَن"
                Case 15, 45, 81, 111, 141, 171, 201, 231, 261, 291, 321, 351
                    Label4.Text = "اَردیبهشت"
                Case 16, 46, 82, 112, 142, 172, 202, 232, 262, 292, 322, 352
                    Label4.Text = "شهریور"
                Case 17, 47, 83, 113, 143, 173, 203, 233, 263, 293, 323, 353
                    Label4.Text = "سپندارمزد"
                Case 18, 48, 84, 114, 144, 174, 204, 234, 264, 294, 324, 354
                    Label4.Text = "خورداد"
                Case 19, 49, 85, 115, 145, 175, 205, 235, 265, 295, 325, 355
                    Label4.Text = "اَمرداد"
                Case 20, 50, 86, 116, 146, 176, 206, 236, 266, 296, 326, 356
                    Label4.Text = "دی به آذر"
                Case 21, 51, 87, 117, 147, 177, 207, 237, 267, 297, 327, 357
                    Label4.Text = "آذر"
                Case 22, 52, 88, 118, 148, 178, 208, 238, 268, 298, 328, 358
                    Label4.Text = "آبان"
                Case 23, 53, 89, 119, 149, 179, 209, 239, 269, 299, 329, 359
                    Label4.Text = "خور"
                Case 24, 54, 90, 120, 150, 180, 210, 240, 270, 300, 330, 360
                    Label4.Text = "ماه"
                Case 25, 55, 91, 121, 151, 181, 211, 241, 271, 301, 331, 361
                    Label4.Text = "تیر"
                Case 26, 56, 92, 122, 152, 182, 212, 242, 272, 302, 332, 362
                    Label4.Text = "گوش"
                Case 27, 57, 93, 123, 153, 183, 213, 243, 273, 303, 333, 363
                    Label4.Text = "دی به مهر"
                Case 28, 58, 94, 124, 154, 184, 214, 244, 274, 304, 334, 364
                    Label4.Text = "مهر"
                Case 29, 59, 95, 125, 155, 185, 215, 245, 275, 305, 335, 365
                    Label4.Text = "سروش"
                Case 0, 30, 60, 96, 126, 156, 186, 216, 246, 276, 306, 336
                    Label4.Text = "رشن"
                Case 1, 31, 61, 97, 127, 157, 187, 217, 247, 277, 307, 337
                    Label4.Text = "فروردین"
                Case 2, 32, 62, 98, 128, 158, 188, 218, 248, 278, 308, 338
                    Label4.Text = "وَرهرام"
                Case 3, 33, 63, 99, 129, 159, 189, 219, 249, 279, 309, 339
                    Label4.Text = "رام"
                Case 4, 34, 64, 100, 130, 160, 190, 220, 250, 280, 310, 340
                    Label4.Text = "باد"
                Case 5, 35, 65, 101, 131, 161, 191, 221, 251, 281, 311, 341
                    Label4.Text = "دی به دین"
                Case 6, 36, 66, 102, 132, 162, 192, 222, 252, 282, 312, 342
                    Label4.Text = "دین"
                Case 7, 37, 67, 103, 133, 163, 193, 223, 253, 283, 313, 343
                    Label4.Text = "اَرد"
                Case 8, 38, 68, 104, 134, 164, 194, 224, 254, 284, 314, 344
                    Label4.Text = "اَشتاد"
                Case 9, 39, 69, 105, 135, 165, 195, 225, 255, 285, 315, 345
                    Label4.Text = "آسمان"
                Case 10, 40, 70, 106, 136, 166, 196, 226, 256, 286, 316, 346
                    Label4.Text = "زامیاد"
                Case 11, 41, 71, 107, 137, 167, 197, 227, 257, 287, 317, 347
                    Label4.Text = "مانتره سپند"
                Case 12, 42, 72, 108, 138, 168, 198, 228, 258, 288, 318, 348
                    Label4.Text = "انارام"
                ' The Gatha day names cover DayOfYear 74 to 79 in this branch. The Else branch has
                ' only the first five, at 75 to 79.
                Case 73
                    Label4.Text = "اَهـنـوَد"
                Case 74
                    Label4.Text = "اَشــتَـوَد"
                Case 75
                    Label4.Text = "سِـپـَنـتـمـَد"
                Case 76
                    Label4.Text = "وهو خـشَـتره"
                Case 77
                    Label4.Text = "وهیشتوایش"
                Case 78
                    Label4.Text = "اَوُرداد"
            End Select
        Else

            ' From 80 on the month starts are the same as above. Before 80, Dey, Bahman and Esfand
            ' end one day later here (14, 44 and 74 instead of 13, 43 and 73), which leaves five
            ' Panje days.
            Select Case Today.DayOfYear
                Case 80 To 109
                    ' The leading space also reaches the Persian Label7, which builds its text
                    ' from Label3.
                    Label3.Text = " فروردین"
                Case 110 To 139
                    Label3.Text = "اَردیبهشت"
                Case 140 To 169
                    Label3.Text = "خورداد"
                Case 170 To 199
                    Label3.Text = "تیر"
                Case 200 To 229
                    Label3.Text = "اَمرداد"
                Case 230 To 259
                    Label3.Text = "شهریور"
                Case 260 To 289
                    Label3.Text = "مهر"
                Case 290 To 319
                    Label3.Text = "آبان"
                Case 320 To 349
                    Label3.Text = "آذر"
                ' In this branch Dey covers 1 to 14 and 350 to 365, so 14 + 16 = 30 days; a leap
                ' year's 366 is Dey too, and the next year (Mod 4 = 1) ends Dey at 13.
                Case 1 To 14
                    Label3.Text = "دی"
                Case 350 To 366
                    Label3.Text = "دی"
                Case 15 To 44
                    Label3.Text = "بهمن"
                Case 45 To 74
                    Label3.Text = "اسپند"
                ' Days 80 to 85 never reach this case. Select Case stops at the first match, and
                ' 80 To 109 comes earlier, so Panje here is really 75 to 79.
                Case 75 To 85
                    Label3.Text = "پنجه"
            End Select
            ' From index 79 on these rows equal the other branch's. Below 79 each index is one
            ' higher, for example Ourmazd at 14 and 44 instead of 13 and 43, following the later
            ' month starts in this branch's Label3 table.
            Select Case Today.DayOfYear - 1
                Case 14, 44, 79, 109, 139, 169, 199, 229, 259, 289, 319, 349
                    Label4.Text = "اورمزد"
                Case 15, 45, 80, 110, 140, 170, 200, 230, 260, 290, 320, 350
                    Label4.Text = "وَهمَن"
                Case 16, 46, 81, 111, 141, 171, 201, 231, 261, 291, 321, 351
                    Label4.Text = "اَردیبهشت"
                Case 17, 47, 82, 112, 142, 172, 202, 232, 262, 292, 322, 352
                    Label4.Text = "شهریور"
                Case 18, 48, 83, 113, 143, 173, 203, 233, 263, 293, 323, 353
                    Label4.Text = "سپندارمزد"
                Case 19, 49, 84, 114, 144, 174, 204, 234, 264, 294, 324, 354
                    Label4.Text = "خورداد"
                Case 20, 50, 85, 115, 145, 175, 205, 235, 265, 295, 325, 355
                    Label4.Text = "اَمرداد"
                Case 21, 51, 86, 116, 146, 176, 206, 236, 266, 296, 326, 356
                    Label4.Text = "دی به آذر"
                Case 22, 52, 87, 117, 147, 177, 207, 237, 267, 297, 327, 357
                    Label4.Text = "آذر"
                Case 23, 53, 88, 118, 148, 178, 208, 238, 268, 298, 328, 358
                    Label4.Text = "آبان"
                Case 24, 54, 89, 119, 149, 179, 209, 239, 269, 299, 329, 359
                    Label4.Text = "خور"
                Case 25, 55, 90, 120, 150, 180, 210, 240, 270, 300, 330, 360
                    Label4.Text = "ماه"
                Case 26, 56, 91, 121, 151, 181, 211, 241, 271, 301, 331, 361
                    Label4.Text = "تیر"
                Case 27, 57, 92, 122, 152, 182, 212, 242, 272, 302, 332, 362
                    Label4.Text = "گوش"
                Case 28, 58, 93, 123, 153, 183, 213, 243, 273, 303, 333, 363
                    Label4.Text = "دی به مهر"
                Case 29, 59, 94, 124, 154, 184, 214, 244, 274, 304, 334, 364
                    Label4.Text = "مهر"
                ' Index 365 (DayOfYear 366) gets the same name as index 0. In both cases the
                ' previous day is a Mehr day: index 364 here, or index 364 of the other table on
                ' the last day of a Mod 4 = 1 year.
                Case 0, 30, 60, 95, 125, 155, 185, 215, 245, 275, 305, 335, 365
                    Label4.Text = "سروش"
                Case 1, 31, 61, 96, 126, 156, 186, 216, 246, 276, 306, 336
                    Label4.Text = "رشن"
                Case 2, 32, 62, 97, 127, 157, 187, 217, 247, 277, 307, 337
                    Label4.Text = "فروردین"
                Case 3, 33, 63, 98, 128, 158, 188, 218, 248, 278, 308, 338
                    Label4.Text = "وَرهرام"
                Case 4, 34, 64, 99, 129, 159, 189, 219, 249, 279, 309, 339
                    Label4.Text = "رام"
                Case 5, 35, 65, 100, 130, 160, 190, 220, 250, 280, 310, 340
                    Label4.Text = "باد"
                Case 6, 36, 66, 101, 131, 161, 191, 221, 251, 281, 311, 341
                    Label4.Text = "دی به دین"
                Case 7, 37, 67, 102, 132, 162, 192, 222, 252, 282, 312, 342
                    Label4.Text = "دین"
                Case 8, 38, 68, 103, 133, 163, 193, 223, 253, 283, 313, 343
                    Label4.Text = "اَرد"
                Case 9, 39, 69, 104, 134, 164, 194, 224, 254, 284, 314, 344
                    Label4.Text = "اَشتاد"
                Case 10, 40, 70, 105, 135, 165, 195, 225, 255, 285, 315, 345
                    Label4.Text = "آسمان"
                Case 11, 41, 71, 106, 136, 166, 196, 226, 256, 286, 316, 346
                    Label4.Text = "زامیاد"
                Case 12, 42, 72, 107, 137, 167, 197, 227, 257, 287, 317, 347
                    Label4.Text = "مانتره سپند"
                Case 13, 43, 73, 108, 138, 168, 198, 228, 258, 288, 318, 348
                    Label4.Text = "انارام"
                Case 74
                    Label4.Text = "اَهـنـوَد"
                Case 75
                    Label4.Text = "اَشــتَـوَد"
                Case 76
                    Label4.Text = "سِـپـَنـتـمـَد"
                Case 77
                    Label4.Text = "وهو خـشَـتره"
                Case 78
                    Label4.Text = "وهیشتوایش"
            End Select
        End If
        ' eventName reaches the screen only through Label11. It starts empty, so a day with no
        ' event leaves Label11 empty, and the visibility step then hides it.
        Dim eventName As String
        eventName = ""
        If Today.Year Mod 4 = 1 Then
            ' Event, gahambar and pilgrimage days. From day 85 on both year branches use the same
            ' numbers. Before that the Else branch is one day later, for example Sadeh at 30
            ' against 29.
            Select Case Today.DayOfYear
                ' In this branch the year-end gahambar covers DayOfYear 365, 366 and 1 to 3. The
                ' Else branch extends it to day 4.
                Case 1, 2, 3, 365, 366
                    eventName = "گاهان بار میدیاریم گاه"
                Case 29
                    eventName = "جشن سده- تعطیل زرتشتیان"
                Case 44
                    eventName = "پُرسه اسفند ماه"
                ' 74 to 78 are the first five Panje days of this branch. The sixth, day 79, is
                ' handled by its own case.
                Case 74 To 78
                    eventName = "گاهان بار همس پت میدیم گاه"
                Case 79
                    ' On day 79 this writes Label6 directly, replacing the text built from nabor
                    ' and feast above. eventName stays empty that day.
                    Label6.Text = "تش بوم (آتش افروزی بر روی بام)"
                Case 85
                    eventName = "زادروز اشو زرتشت"
                Case 86 To 90
                    eventName = "روزهای زیارت پیر هِریشت"
                Case 120 To 124
                    eventName = "گاهان بار مدیوزرم گاه"
                Case 165
                    eventName = "زیارت ستی پیر - زیارت پیر سبز"
                Case 166 To 169
                    eventName = "زیارت پیر سبز"
                Case 170
                    eventName = "پرسه تیر ماه"
                Case 174 To 178
                    eventName = "زیارت پیر نارستانه"
                Case 180 To 184
                    eventName = "گاهان بار میدیوشهم گاه"
                Case 185 To 189
                    eventName = "زیارت پیر پارس بانو"
                Case 215 To 219
                    eventName = "زیارت پیر نارکی"
                Case 255 To 259
                    eventName = "گاهان بار پیته شهیم گاه"
                Case 285 To 289
                    eventName = "گاهان بار ایاسرم گاه"
                Case 349
                    eventName = "شب یلدای زرتشتیان"
                Case 360
                    eventName = "درگذشت اشو زرتشت - پرسه"
                ' No value here appears in more than one case, including the empty-text list
                ' below, so placing 98 after 360 has no effect on which case matches.
                Case 98
                    eventName = "پرسه همگانی - فرودوگ"
                ' The listed days show no event. A day that matches no case also keeps the empty
                ' value set above.
                Case 4, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 45, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 80, 82, 83, 84, 91, 93, 94, 95, 96, 97, 99, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 125, 127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 171, 173, 179, 190, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209, 210, 211, 212, 213, 214, 220, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, 236, 237, 238, 239, 240, 241, 242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 260, 262, 263, 264, 265, 266, 267, 268, 269, 270, 271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 290, 292, 293, 294, 295, 296, 297, 298, 299, 300, 301, 302, 303, 304, 305, 306, 307, 308, 309, 310, 311, 312, 313, 314, 315, 316, 317, 318, 319, 320, 321, 322, 323, 324, 325, 326, 327, 328, 329, 330, 331, 332, 333, 334, 335, 336, 337, 338, 339, 340, 341, 342, 343, 344, 345, 346, 347, 348, 350, 352, 353, 354, 355, 356, 357, 358, 359, 361, 363, 364
                    eventName = ""
            End Select
        Else

            ' Several days in the empty-text case at the end of this Select Case also have an
            ' event case above it, such as 85, 98, 120 and 174. Select Case takes the first match,
            ' so their events still show. Moving the empty-text case above the others would blank
            ' those days.
            Select Case Today.DayOfYear
                Case 1, 2, 3, 4, 365, 366
                    eventName = "گاهان بار میدیاریم گاه"
                Case 30
                    eventName = "جشن سده- تعطیل زرتشتیان"
                Case 45
                    eventName = "پُرسه اسفند ماه"
                ' Unlike day 79 in the other branch, no case in this branch writes Label6.
                Case 75 To 79
                    eventName = "گاهان بار همس پت میدیم گاه"
                Case 85
                    eventName = "زادروز اشو زرتشت"
                Case 86 To 90
                    eventName = "روزهای زیارت پیر هِریشت"
                Case 120 To 124
                    eventName = "گاهان بار مدیوزرم گاه"
                Case 165
                    eventName = "زیارت ستی پیر - زیارت پیر سبز"
                Case 166 To 169
                    eventName = "زیارت پیر سبز"
                Case 170
                    eventName = "پرسه تیر ماه"
                Case 174 To 178
                    eventName = "زیارت پیر نارستانه"
                Case 180 To 184
                    eventName = "گاهان بار میدیوشهم گاه"
                Case 185 To 189
                    eventName = "زیارت پیر پارس بانو"
                Case 215 To 219
                    eventName = "زیارت پیر نارکی"
                Case 255 To 259
                    eventName = "گاهان بار پیته شهیم گاه"
                Case 285 To 289
                    eventName = "گاهان بار ایاسرم گاه"
                Case 349
                    eventName = "شب یلدای زرتشتیان"
                Case 360
                    eventName = "درگذشت اشو زرتشت - پرسه"
                Case 98
                    eventName = "پرسه همگانی - فرودوگ"
                Case 5, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 31, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 46, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 81, 83, 84, 85, 92, 94, 95, 96, 97, 98, 100, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 125, 127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, 159, 160, 161, 162, 163, 164, 171, 174, 179, 190, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 207, 208, 209, 210, 211, 212, 213, 214, 220, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, 236, 237, 239, 239, 240, 241, 242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 260, 262, 263, 264, 265, 266, 267, 268, 269, 270, 271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 290, 292, 293, 294, 295, 296, 297, 298, 299, 300, 301, 302, 303, 304, 305, 306, 307, 308, 309, 310, 311, 312, 313, 314, 315, 316, 317, 318, 319, 320, 321, 322, 323, 324, 325, 326, 327, 328, 329, 330, 331, 332, 333, 334, 335, 336, 337, 338, 339, 340, 341, 342, 343, 344, 345, 346, 347, 351, 353, 354, 355, 356, 357, 358, 359, 361, 362, 363
                    eventName = ""
            End Select

        End If
        ' An empty Label11 is hidden, and the panel is shortened below.
        Label11.Text = eventName
        '''''''''''''''''''''''''چاپ تاریخ میلادی
        Label8.Text = Str(Today.Day) & " / " & Str(Today.Month) & " / " & Str(Today.Year)
        ' The Persian solar year is the Zoroastrian year minus 2359, for example 3763 - 2359 =
        ' 1404. The number is read back from Label2.Text with Val, so Label2 must already hold it.
        ' Str keeps a leading space for the sign.
        Label9.Text = hijriDay & " / " & hijriMonth & " / " & Str(Val(Label2.Text) - 2359)
        ''''''''''''''''''''''''''''''''''تنظیمات
        If Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = True Then

            ' All four check boxes are set, so every row shows. In every layout branch Label6 and
            ' Label11 take the last two slots, so the festival and event rows sit directly under
            ' whichever dates are shown.
            Label5.Visible = True
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 240

            ' From top to bottom: Zoroastrian date, clock, Gregorian date, Persian solar date,
            ' then festival and event. The rows are 25 to 35 pixels apart.
            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 85, 210, 30)
            Label8.SetBounds(0, 115, 210, 30)
            Label9.SetBounds(0, 140, 210, 30)
            Label6.SetBounds(0, 175, 210, 30)
            Label11.SetBounds(0, 205, 210, 30)
        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = True Then

            ' CheckBox1 clear: Label5, the Zoroastrian date, is hidden, given zero size and moved
            ' outside the visible area, and the other rows move up one slot. The height falls by
            ' 35, from 240 to 205.
            Label5.Visible = False
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 205

            Label5.SetBounds(500, 600, 0, 0)
            Label1.SetBounds(0, 60, 210, 30)
            Label8.SetBounds(0, 85, 210, 30)
            Label9.SetBounds(0, 115, 210, 30)
            Label6.SetBounds(0, 140, 210, 30)
            Label11.SetBounds(0, 170, 210, 30)

        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = True Then

            ' CheckBox4 clear: the clock row Label1 goes, and the Gregorian date takes its slot at
            ' 85.
            Label5.Visible = True
            Label1.Visible = False
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 205

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(500, 865, 0, 0)
            Label8.SetBounds(0, 85, 210, 30)
            Label9.SetBounds(0, 115, 210, 30)
            Label6.SetBounds(0, 143, 210, 30)
            Label11.SetBounds(0, 170, 210, 30)


        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = True Then

            ' CheckBox3 clear: Label8, the Gregorian date, goes. Label9 keeps its slot at 115,
            ' while Label6 and Label11 move up.
            Label5.Visible = True
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = False
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 205

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 85, 210, 30)
            Label8.SetBounds(500, 615, 0, 0)
            Label9.SetBounds(0, 115, 210, 30)
            Label6.SetBounds(0, 140, 210, 30)
            Label11.SetBounds(0, 170, 210, 30)


        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = False Then

            ' CheckBox2 clear: Label9, the Persian solar date, goes. The first three rows keep the
            ' positions they have when all four boxes are set.
            Label5.Visible = True
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = False
            Label11.Visible = True
            fullHeight = 205

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 85, 210, 30)
            Label8.SetBounds(0, 115, 210, 30)


            Label9.SetBounds(550, 540, 0, 0)
            Label6.SetBounds(0, 145, 210, 30)
            Label11.SetBounds(0, 170, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = True Then

            ' From here on, six branches each have two boxes clear, and each sets fullHeight to
            ' 175. In this one CheckBox1 and CheckBox4 are clear, so the two calendar dates start
            ' at the top, at 60.
            Label5.Visible = False
            Label1.Visible = False
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(500, 600, 0, 0)
            Label1.SetBounds(550, 600, 0, 0)
            Label8.SetBounds(0, 60, 210, 30)
            Label9.SetBounds(0, 80, 210, 30)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 145, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = True Then

            ' CheckBox1 and CheckBox3 clear: the clock and the Persian solar date remain.
            Label5.Visible = False
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = False
            Label9.Visible = True
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(500, 600, 0, 0)
            Label1.SetBounds(0, 60, 210, 30)
            Label8.SetBounds(500, 600, 0, 0)
            Label9.SetBounds(0, 85, 210, 30)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 145, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = False Then

            ' CheckBox1 and CheckBox2 clear: the clock and the Gregorian date remain.
            Label5.Visible = False
            Label1.Visible = True
            Label6.Visible = True
            Label8.Visible = True
            Label9.Visible = False
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(500, 600, 0, 0)
            Label1.SetBounds(0, 60, 210, 30)
            Label8.SetBounds(0, 85, 210, 30)

            Label9.SetBounds(0, 500, 600, 0, BoundsSpecified.None)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 145, 210, 30)

        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = True Then

            ' CheckBox4 and CheckBox3 clear: the Zoroastrian and Persian solar dates remain.
            Label5.Visible = True
            Label1.Visible = False
            Label8.Visible = False
            Label9.Visible = True
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 850, 0, 0)
            Label8.SetBounds(0, 515, 0, 0)
            Label9.SetBounds(0, 85, 210, 30)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 140, 210, 30)

        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = False Then

            ' CheckBox4 and CheckBox2 clear: the Zoroastrian and Gregorian dates remain.
            Label5.Visible = True
            Label1.Visible = False
            Label8.Visible = True
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 850, 0, 0)
            Label8.SetBounds(0, 85, 210, 30)
            Label9.SetBounds(0, 805, 210, 30)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 140, 210, 30)

        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = False Then

            ' CheckBox3 and CheckBox2 clear: the Zoroastrian date and the clock remain.
            Label5.Visible = True
            Label1.Visible = True
            Label8.Visible = False
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 175

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 85, 210, 30)
            Label8.SetBounds(0, 850, 0, 0)
            Label9.SetBounds(0, 805, 0, 0)
            Label6.SetBounds(0, 115, 210, 30)
            Label11.SetBounds(0, 140, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = True Then

            ' Only CheckBox2 is set, and fullHeight is 145. The Persian solar date is the single
            ' date row. This branch and the next three each keep one row.
            Label5.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Label9.Visible = True
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 145

            Label5.SetBounds(0, 600, 0, 0)
            Label1.SetBounds(0, 850, 0, 0)
            Label8.SetBounds(0, 850, 0, 0)
            Label9.SetBounds(0, 60, 210, 30)
            Label6.SetBounds(0, 85, 210, 30)
            Label11.SetBounds(0, 115, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = True And Form5.CheckBox2.Checked = False Then

            ' Only CheckBox3 is set, so the Gregorian date is the single row, at 60.
            Label5.Visible = False
            Label1.Visible = False
            Label8.Visible = True
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 145

            Label5.SetBounds(0, 600, 210, 30)
            Label1.SetBounds(0, 850, 210, 30)
            Label8.SetBounds(0, 60, 210, 30)
            Label9.SetBounds(0, 600, 0, 0)
            Label6.SetBounds(0, 85, 210, 30)
            Label11.SetBounds(0, 115, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = True And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = False Then

            ' Only CheckBox4 is set, so the clock is the single row, at 60.
            Label5.Visible = False
            Label1.Visible = True
            Label8.Visible = False
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 145

            Label5.SetBounds(0, 600, 210, 30)
            Label1.SetBounds(0, 60, 210, 30)
            Label8.SetBounds(0, 600, 0, 0)
            Label9.SetBounds(0, 600, 0, 0)
            Label6.SetBounds(0, 85, 210, 30)
            Label11.SetBounds(0, 115, 210, 30)

        ElseIf Form5.CheckBox1.Checked = True And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = False Then

            ' Only CheckBox1 is set, so the Zoroastrian date is the single row, at 60.
            Label5.Visible = True
            Label1.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 145

            Label5.SetBounds(0, 60, 210, 30)
            Label1.SetBounds(0, 600, 0, 0)
            Label8.SetBounds(0, 600, 0, 0)
            Label9.SetBounds(0, 600, 0, 0)
            Label6.SetBounds(0, 85, 210, 30)
            Label11.SetBounds(0, 115, 210, 30)

        ElseIf Form5.CheckBox1.Checked = False And Form5.CheckBox4.Checked = False And Form5.CheckBox3.Checked = False And Form5.CheckBox2.Checked = False Then

            ' All four boxes clear: only Label6 and Label11 remain, at 65 and 90, with fullHeight
            ' 125.
            Label5.Visible = False
            Label1.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Label6.Visible = True
            Label11.Visible = True
            fullHeight = 125

            Label5.SetBounds(0, 600, 0, 0)
            Label1.SetBounds(0, 600, 0, 0)
            Label8.SetBounds(0, 600, 0, 0)
            Label9.SetBounds(0, 600, 0, 0)
            Label6.SetBounds(0, 65, 210, 30)
            Label11.SetBounds(0, 90, 210, 30)

        End If

        ''''''''''''ارتفاع فرم''''''''''''''''''

        If Label6.Text = "" And Label11.Text <> "" Then
            ' Label11 moves up into Label6's slot only when Label6 is empty. The layout block puts
            ' it back lower on the next tick.
            Label11.Location = Label6.Location
            ' Example: all four rows shown, with an event but no festival, gives 240 - 30 = 210.
            Me.Height = fullHeight - 30
        ElseIf Label6.Text = "" And Label11.Text = "" Then
            ' When both rows are empty, 55 is taken off; for example 175 - 55 = 120 with two date
            ' rows shown.
            Me.Height = fullHeight - 55
        ElseIf Label6.Text <> "" And Label11.Text = "" Then
            ' A festival but no event: the event slot at the bottom is cut, which removes 30
            ' pixels.
            Me.Height = fullHeight - 30
        Else
            ' When both rows are filled, the form keeps the full height set by the layout branch.
            Me.Height = fullHeight
        End If

        '''''''''''''مخفی کردن''''''''''''''''''

        If Label6.Text <> "" Then
            ' These checks override the Visible = True that every layout branch sets for Label6
            ' and Label11, so an empty row is hidden even though it keeps its slot. English hides
            ' Label11 again further down.
            Label6.Visible = True
        Else
            Label6.Visible = False
        End If
        If Label11.Text <> "" Then
            Label11.Visible = True
        Else
            Label11.Visible = False
        End If

        '''''''''''''عرض فرم'''''''''''
        If Today.DayOfYear = 112 Then
            ' Only on DayOfYear 112 are the form and these labels widened to 240. In both year
            ' branches this is the day the festival table gives the Ardibehesht-gan text (108 + 4
            ' and 107 + 5).
            Me.Width = 240
            Label7.Width = 240
            Label5.Width = 240
            Label1.Width = 240
            Label6.Width = 240
            Label8.Width = 240
            Label9.Width = 240
            Label10.Width = 240
            Label11.Width = 240
        Else
            Me.Width = 210
            Label7.Width = 210
            Label5.Width = 210
            Label1.Width = 210
            Label6.Width = 210
            Label8.Width = 210
        End If
        '''''''''''''''''''' گاه شماره زرتشتی'''''''''''''''
        zoroastrianMonthEnglish = ""
        zoroastrianMonth = "1"
        zoroastrianDay = "1"

        ' The numeric month follows the same day ranges as the Label3 month-name table in each
        ' branch, so the number and the name change on the same day. A change to a range in one of
        ' these tables needs the same change in the other.
        If Today.Year Mod 4 = 1 Then
            Select Case Today.DayOfYear
                Case 80 To 109
                    zoroastrianMonth = "01"
                    zoroastrianMonthEnglish = "01"
                Case 110 To 139
                    zoroastrianMonth = "02 "
                    zoroastrianMonthEnglish = "02"
                Case 140 To 169
                    zoroastrianMonth = "03"
                    zoroastrianMonthEnglish = "03"
                Case 170 To 199
                    zoroastrianMonth = "04"
                    zoroastrianMonthEnglish = "04"
                Case 200 To 229
                    zoroastrianMonth = "05"
                    zoroastrianMonthEnglish = "05"
                Case 230 To 259
                    zoroastrianMonth = "06"
                    zoroastrianMonthEnglish = "06"
                Case 260 To 289
                    zoroastrianMonth = "07"
                    zoroastrianMonthEnglish = "07"
                Case 290 To 319
                    zoroastrianMonth = "08"
                    zoroastrianMonthEnglish = "08"
                Case 320 To 349
                    zoroastrianMonth = "09"
                    zoroastrianMonthEnglish = "09"
                Case 350 To 366
                    zoroastrianMonth = "10"
                    zoroastrianMonthEnglish = "10"
                Case 1 To 13
                    zoroastrianMonth = "10"
                    zoroastrianMonthEnglish = "10"
                Case 14 To 43
                    zoroastrianMonth = "11"
                    zoroastrianMonthEnglish = "11"
                Case 44 To 73
                    zoroastrianMonth = "12"
                    zoroastrianMonthEnglish = "12"
                Case 74 To 79
                    ' In Panje, zoroastrianMonth holds the Persian word and zoroastrianMonthEnglish
                    ' the Latin "Panje". In every other month both hold the same two-digit number.
                    ' English shows zoroastrianMonthEnglish and Persian shows zoroastrianMonth.
                    zoroastrianMonth = "پنجه"
                    zoroastrianMonthEnglish = "Panje"
            End Select
            ' Same zero-based layout as the Label4 table. Panje days are numbered 01 to 06 here
            ' and 01 to 05 in the other branch.
            Select Case Today.DayOfYear - 1
                ' Example: DayOfYear 100 gives index 99 and "21 ", with month "01" from the table
                ' above. Label4 gives Raam for the same index.
                Case 13, 43, 79, 109, 139, 169, 199, 229, 259, 289, 319, 349
                    zoroastrianDay = "01 "
                Case 14, 44, 80, 110, 140, 170, 200, 230, 260, 290, 320, 350
                    zoroastrianDay = "02 "
                Case 15, 45, 81, 111, 141, 171, 201, 231, 261, 291, 321, 351
                    zoroastrianDay = "03 "
                Case 16, 46, 82, 112, 142, 172, 202, 232, 262, 292, 322, 352
                    zoroastrianDay = "04 "
                Case 17, 47, 83, 113, 143, 173, 203, 233, 263, 293, 323, 353
                    zoroastrianDay = "05 "
                Case 18, 48, 84, 114, 144, 174, 204, 234, 264, 294, 324, 354
                    zoroastrianDay = "06 "
                Case 19, 49, 85, 115, 145, 175, 205, 235, 265, 295, 325, 355
                    zoroastrianDay = "07 "
                Case 20, 50, 86, 116, 146, 176, 206, 236, 266, 296, 326, 356
                    zoroastrianDay = "08 "
                Case 21, 51, 87, 117, 147, 177, 207, 237, 267, 297, 327, 357
                    zoroastrianDay = "09 "
                Case 22, 52, 88, 118, 148, 178, 208, 238, 268, 298, 328, 358
                    zoroastrianDay = "10"
                Case 23, 53, 89, 119, 149, 179, 209, 239, 269, 299, 329, 359
                    zoroastrianDay = "11"
                Case 24, 54, 90, 120, 150, 180, 210, 240, 270, 300, 330, 360
                    zoroastrianDay = "12"
                Case 25, 55, 91, 121, 151, 181, 211, 241, 271, 301, 331, 361
                    zoroastrianDay = "13"
                Case 26, 56, 92, 122, 152, 182, 212, 242, 272, 302, 332, 362
                    zoroastrianDay = "14"
                Case 27, 57, 93, 123, 153, 183, 213, 243, 273, 303, 333, 363
                    zoroastrianDay = "15 "
                Case 28, 58, 94, 124, 154, 184, 214, 244, 274, 304, 334, 364
                    zoroastrianDay = "16"
                Case 29, 59, 95, 125, 155, 185, 215, 245, 275, 305, 335, 365
                    zoroastrianDay = "17 "
                Case 0, 30, 60, 96, 126, 156, 186, 216, 246, 276, 306, 336
                    zoroastrianDay = "18 "
                Case 1, 31, 61, 97, 127, 157, 187, 217, 247, 277, 307, 337
                    zoroastrianDay = "19 "
                Case 2, 32, 62, 98, 128, 158, 188, 218, 248, 278, 308, 338
                    zoroastrianDay = "20 "
                Case 3, 33, 63, 99, 129, 159, 189, 219, 249, 279, 309, 339
                    zoroastrianDay = "21 "
                Case 4, 34, 64, 100, 130, 160, 190, 220, 250, 280, 310, 340
                    zoroastrianDay = "22 "
                Case 5, 35, 65, 101, 131, 161, 191, 221, 251, 281, 311, 341
                    zoroastrianDay = "23 "
                Case 6, 36, 66, 102, 132, 162, 192, 222, 252, 282, 312, 342
                    zoroastrianDay = "24 "
                Case 7, 37, 67, 103, 133, 163, 193, 223, 253, 283, 313, 343
                    zoroastrianDay = "25 "
                Case 8, 38, 68, 104, 134, 164, 194, 224, 254, 284, 314, 344
                    zoroastrianDay = "26 "
                Case 9, 39, 69, 105, 135, 165, 195, 225, 255, 285, 315, 345
                    zoroastrianDay = "27 "
                Case 10, 40, 70, 106, 136, 166, 196, 226, 256, 286, 316, 346
                    zoroastrianDay = "28 "
                Case 11, 41, 71, 107, 137, 167, 197, 227, 257, 287, 317, 347
                    zoroastrianDay = "29"
                Case 12, 42, 72, 108, 138, 168, 198, 228, 258, 288, 318, 348
                    zoroastrianDay = "30"
                ' In this branch the Panje numbers 01 to 06 come from indexes 73 to 78, the same
                ' indexes that give the six Gatha names in Label4.
                Case 73
                    zoroastrianDay = "01"
                Case 74
                    zoroastrianDay = "02"
                Case 75
                    zoroastrianDay = "03"
                Case 76
                    zoroastrianDay = "04"
                Case 77
                    zoroastrianDay = "05"
                Case 78
                    zoroastrianDay = "06"
            End Select
        Else
            ' These ranges mirror this branch's Label3 table, including the later starts of Dey,
            ' Bahman and Esfand.
            Select Case Today.DayOfYear
                Case 80 To 109
                    zoroastrianMonth = "01"
                    zoroastrianMonthEnglish = "01"
                Case 110 To 139
                    zoroastrianMonth = "02"
                    zoroastrianMonthEnglish = "02"
                Case 140 To 169
                    zoroastrianMonth = "03"
                    zoroastrianMonthEnglish = "03"
                Case 170 To 199
                    zoroastrianMonth = "04"
                    zoroastrianMonthEnglish = "04"
                Case 200 To 229
                    zoroastrianMonth = "05"
                    zoroastrianMonthEnglish = "05"
                Case 230 To 259
                    zoroastrianMonth = "06"
                    zoroastrianMonthEnglish = "06"
                Case 260 To 289
                    zoroastrianMonth = "07"
                    zoroastrianMonthEnglish = "07"
                Case 290 To 319
                    zoroastrianMonth = "08"
                    zoroastrianMonthEnglish = "08"
                Case 320 To 349
                    zoroastrianMonth = "09"
                    zoroastrianMonthEnglish = "09"
                ' The two Dey ranges do not overlap, so their order in the Select Case has no
                ' effect.
                Case 1 To 14
                    zoroastrianMonth = "10"
                    zoroastrianMonthEnglish = "10"

                Case 350 To 366
                    zoroastrianMonth = "10"
                    zoroastrianMonthEnglish = "10"


                Case 15 To 44
                    zoroastrianMonth = "11"
                    zoroastrianMonthEnglish = "11"
                Case 45 To 74
                    zoroastrianMonth = "12"
                    zoroastrianMonthEnglish = "12"
                ' As above, 80 to 85 are taken by the earlier 80 To 109 case, so Panje covers 75
                ' to 79.
                Case 75 To 85
                    zoroastrianMonth = "پنجه"
                    zoroastrianMonthEnglish = "Panje"
            End Select
            ' Example: DayOfYear 1 in this branch gives index 0 and "17 ", with month "10" from 1
            ' To 14, and Label4 for index 0 is Soroush. In English, Label5 then reads "17  / 10 /
            ' " followed by the year plus 1737.
            Select Case Today.DayOfYear - 1
                Case 14, 44, 79, 109, 139, 169, 199, 229, 259, 289, 319, 349
                    zoroastrianDay = "01 "
                Case 15, 45, 80, 110, 140, 170, 200, 230, 260, 290, 320, 350
                    zoroastrianDay = "02 "
                Case 16, 46, 81, 111, 141, 171, 201, 231, 261, 291, 321, 351
                    zoroastrianDay = "03 "
                Case 17, 47, 82, 112, 142, 172, 202, 232, 262, 292, 322, 352
                    zoroastrianDay = "04 "
                Case 18, 48, 83, 113, 143, 173, 203, 233, 263, 293, 323, 353
                    zoroastrianDay = "05 "
                Case 19, 49, 84, 114, 144, 174, 204, 234, 264, 294, 324, 354
                    zoroastrianDay = "06 "
                Case 20, 50, 85, 115, 145, 175, 205, 235, 265, 295, 325, 355
                    zoroastrianDay = "07 "
                Case 21, 51, 86, 116, 146, 176, 206, 236, 266, 296, 326, 356
                    zoroastrianDay = "08 "
                Case 22, 52, 87, 117, 147, 177, 207, 237, 267, 297, 327, 357
                    zoroastrianDay = "09 "
                Case 23, 53, 88, 118, 148, 178, 208, 238, 268, 298, 328, 358
                    zoroastrianDay = "10"
                Case 24, 54, 89, 119, 149, 179, 209, 239, 269, 299, 329, 359
                    zoroastrianDay = "11"
                Case 25, 55, 90, 120, 150, 180, 210, 240, 270, 300, 330, 360
                    zoroastrianDay = "12"
                Case 26, 56, 91, 121, 151, 181, 211, 241, 271, 301, 331, 361
                    zoroastrianDay = "13"
                Case 27, 57, 92, 122, 152, 182, 212, 242, 272, 302, 332, 362
                    zoroastrianDay = "14"
                Case 28, 58, 93, 123, 153, 183, 213, 243, 273, 303, 333, 363
                    zoroastrianDay = "15 "
                Case 29, 59, 94, 124, 154, 184, 214, 244, 274, 304, 334, 364
                    zoroastrianDay = "16"
                ' Index 0 and index 365 share "17 ", just as they share the Soroush name in this
                ' branch's Label4 table.
                Case 0, 30, 60, 95, 125, 155, 185, 215, 245, 275, 305, 335, 365
                    zoroastrianDay = "17 "
                Case 1, 31, 61, 96, 126, 156, 186, 216, 246, 276, 306, 336
                    zoroastrianDay = "18 "
                Case 2, 32, 62, 97, 127, 157, 187, 217, 247, 277, 307, 337
                    zoroastrianDay = "19 "
                Case 3, 33, 63, 98, 128, 158, 188, 218, 248, 278, 308, 338
                    zoroastrianDay = "20 "
                Case 4, 34, 64, 99, 129, 159, 189, 219, 249, 279, 309, 339
                    zoroastrianDay = "21 "
                Case 5, 35, 65, 100, 130, 160, 190, 220, 250, 280, 310, 340
                    zoroastrianDay = "22 "
                Case 6, 36, 66, 101, 131, 161, 191, 221, 251, 281, 311, 341
                    zoroastrianDay = "23 "
                Case 7, 37, 67, 102, 132, 162, 192, 222, 252, 282, 312, 342
                    zoroastrianDay = "24 "
                Case 8, 38, 68, 103, 133, 163, 193, 223, 253, 283, 313, 343
                    zoroastrianDay = "25 "
                Case 9, 39, 69, 104, 134, 164, 194, 224, 254, 284, 314, 344
                    zoroastrianDay = "26 "
                Case 10, 40, 70, 105, 135, 165, 195, 225, 255, 285, 315, 345
                    zoroastrianDay = "27 "
                Case 11, 41, 71, 106, 136, 166, 196, 226, 256, 286, 316, 346
                    zoroastrianDay = "28 "
                Case 12, 42, 72, 107, 137, 167, 197, 227, 257, 287, 317, 347
                    zoroastrianDay = "29"
                Case 13, 43, 73, 108, 138, 168, 198, 228, 258, 288, 318, 348
                    zoroastrianDay = "30"
                ' Panje days are numbered 01 to 05 from indexes 74 to 78, the indexes of the five
                ' Gatha names in this branch's Label4 table.
                Case 74
                    zoroastrianDay = "01"
                Case 75
                    zoroastrianDay = "02"
                Case 76
                    zoroastrianDay = "03"
                Case 77
                    zoroastrianDay = "04"
                Case 78
                    zoroastrianDay = "05"

            End Select
        End If
        '''''''''''''''''''''''چاپ روز هفته'''''''''''
        Dim weekdayEnglish As String
        ' weekdayEnglish is built on every tick, but only the English branch reads it.
        weekdayEnglish = ""
        Select Case Today.DayOfWeek
            Case DayOfWeek.Sunday
                weekdayEnglish = "Sunday"
            Case DayOfWeek.Monday
                weekdayEnglish = "Monday"
            Case DayOfWeek.Tuesday
                weekdayEnglish = "Tuesday"
            Case DayOfWeek.Wednesday
                weekdayEnglish = "Wednesday"
            Case DayOfWeek.Thursday
                weekdayEnglish = "Thursday"
            Case DayOfWeek.Friday
                weekdayEnglish = "Friday"
            Case DayOfWeek.Saturday
                weekdayEnglish = "Saturday"
        End Select
        '''''''''''''''''''''''''''''زبان'''''''''''''''''''''''''''
        If EnglishToolStripMenuItem.Checked = True Then

            ' English replaces the Persian weekday pair in Label10 with the English weekday name.
            Label10.Text = weekdayEnglish
            ' Zoroastrian date as day / month / year. For example, DayOfYear 80 in 2025 gives "01
            ' ", "01" and 3763. Label2 is set earlier in this method.
            Label5.Text = zoroastrianDay & " / " & zoroastrianMonthEnglish & " / " & Label2.Text

        Else

            ' In Panje the month slot shows the Persian word. For example, DayOfYear 75 of 2025
            ' (Year Mod 4 = 1) gives day "02" and year 3762, since 75 is below 80 and 2025 + 1737
            ' = 3762.
            Label5.Text = zoroastrianDay & " / " & zoroastrianMonth & " / " & Label2.Text
            ' Label10 gets the Persian pair again on every tick, so switching back from English
            ' restores the text that English replaced.
            Label10.Text = planetaryDay & " " & weekdayPersian
        End If
        '''''''''''''''''''''''''''''''رنگ'''''''''''''''''''''''''''
        If Me.BackColor = Color.Red Then
            ' Label6 and Label11 are drawn in red unless the form's BackColor equals Color.Red, in
            ' which case they turn GreenYellow. Every other background keeps the red text.
            Label6.ForeColor = Color.GreenYellow
            Label11.ForeColor = Color.GreenYellow
        Else : Label6.ForeColor = Color.Red
            Label11.ForeColor = Color.Red
        End If
        'For Change Language To English
        Dim monthNameEnglish, dayNameEnglish As String
        ' The English strings start empty on every tick, so a Label3 or Label4 text that matches
        ' no case leaves an empty part in Label7.
        monthNameEnglish = ""
        dayNameEnglish = ""
        ' feastEnglish also starts empty, and the Case Else below sets it to empty again for any
        ' Label6 text it does not know.
        feastEnglish = ""

        ' Translates Label6, Label3 and Label4 into Latin spellings and switches the menu, about
        ' and settings texts to English. The check is repeated on every tick, so toggling the menu
        ' item takes effect on the next tick.
        If EnglishToolStripMenuItem.Checked = True Then

            ' In English the event row is hidden whatever it contains, overriding the visibility
            ' step above.
            Label11.Visible = False
            ' Label7 and Label6 are switched to left-to-right layout for the Latin text they
            ' receive below.
            Label7.RightToLeft = RightToLeft.No
            Label6.RightToLeft = RightToLeft.No
            ' Each case must match, character for character, the Persian text set into Label6
            ' above, including the tatweel stretching and the spaces. If one of those literals is
            ' edited without the matching case here, English shows an empty feast row.
            Select Case Label6.Text
                Case "نـَبــُر"
                    feastEnglish = "Nabor"
                Case "فروردینگان"
                    feastEnglish = "Farvardin-gan"
                Case "اَردیبهشتگان"
                    feastEnglish = "Ardibehesht-gan"
                Case "خوردادگان"
                    feastEnglish = "Khourdad-gan"
                Case "تیرگان"
                    feastEnglish = "Tir-gan"
                Case "اَمردادگان"
                    feastEnglish = "Amordad-gan"
                Case "شهریورگان"
                    feastEnglish = "Shahrivargan"
                Case "مهرگان"
                    feastEnglish = "Mehrgan"
                Case "آبانگان"
                    feastEnglish = "Abangan"
                Case "آذرگان"
                    feastEnglish = "Azargan"
                Case "دیگان"
                    feastEnglish = "Deygan"
                Case "بهمنگان - نـَبـُر"
                    ' vbCrLf puts Nabor and the festival on two lines of Label6.
                    feastEnglish = "Nabor" & vbCrLf & "Bahmangan"
                Case "اسپندگان"
                    feastEnglish = "Esphandgan"
                ' Two Nowruz spellings are needed because the Else festival table writes the
                ' literal with a trailing space and the other branch writes it without.
                Case "نوروز", "نوروز "
                    feastEnglish = "Nowruz"
                Case "نوروز - نـَبـُر"
                    feastEnglish = "Nabor" & vbCrLf & "Nowruz"
                Case Else
                    feastEnglish = ""
            End Select
            ' Farvardin is matched in two spellings because the Else year branch writes it into
            ' Label3 with a leading space. As with the block above, any edit to a Persian month
            ' literal has to be repeated here.
            Select Case Label3.Text
                Case "فروردین", " فروردین"
                    monthNameEnglish = "Farvardin"
                Case "اَردیبهشت"
                    monthNameEnglish = "Ardibehesht"
                Case "خورداد"
                    monthNameEnglish = "Khourdad"
                Case "تیر"
                    monthNameEnglish = "Tir"
                Case "اَمرداد"
                    monthNameEnglish = "Amordad"
                Case "شهریور"
                    monthNameEnglish = "Shahrivar"
                Case "مهر"
                    monthNameEnglish = "Mehr"
                Case "آبان"
                    monthNameEnglish = "Aban"
                Case "آذر"
                    monthNameEnglish = "Azar"
                Case "دی"
                    monthNameEnglish = "Dey"
                Case "بهمن"
                    monthNameEnglish = "Bahman"
                Case "اسپند"
                    monthNameEnglish = "Esphand"
                Case "پنجه"
                    monthNameEnglish = "Panje"
            End Select
            ' Label4 holds the day name written by the tables above on this same tick, so each
            ' case must match those literals exactly. An unmatched name leaves dayNameEnglish empty,
            ' and Label7 then starts with "-".
            Select Case Label4.Text
                Case "اورمزد"
                    dayNameEnglish = "Ourmazd"
                Case "وَهمَن"
                    dayNameEnglish = "Vahman"
                Case "اَردیبهشت"
                    dayNameEnglish = "Ardibehesht"
                Case "شهریور"
                    dayNameEnglish = "Shahrivar"
                Case "سپندارمزد"
                    dayNameEnglish = "Sepandarmazd"
                Case "خورداد"
                    dayNameEnglish = "Khourdad"
                Case "اَمرداد"
                    dayNameEnglish = "Amordad"
                Case "دی به آذر"
                    dayNameEnglish = "Dey be Azar"
                Case "آذر"
                    dayNameEnglish = "Azar"
                Case "آبان"
                    dayNameEnglish = "Aban"
                Case "خور"
                    dayNameEnglish = "Khour"
                Case "ماه"
                    dayNameEnglish = "Maah"
                Case "تیر"
                    dayNameEnglish = "Tir"
                Case "گوش"
                    dayNameEnglish = "Goush"
                Case "دی به مهر"
                    dayNameEnglish = "Dey be Mehr"
                Case "مهر"
                    dayNameEnglish = "Mehr"
                Case "سروش"
                    dayNameEnglish = "Soroush"
                Case "رشن"
                    dayNameEnglish = "Rashn"
                Case "فروردین"
                    dayNameEnglish = "Farvardin"
                Case "وَرهرام"
                    dayNameEnglish = "Varahraam"
                Case "رام"
                    dayNameEnglish = "Raam"
                Case "باد"
                    dayNameEnglish = "Baad"
                Case "دی به دین"
                    dayNameEnglish = "Dey be Din"
                Case "دین"
                    dayNameEnglish = "Din"
                Case "اَرد"
                    dayNameEnglish = "Ard"
                Case "اَشتاد"
                    dayNameEnglish = "Ashtaad"
                Case "آسمان"
                    dayNameEnglish = "Aseman"
                Case "زامیاد"
                    dayNameEnglish = "Zamyad"
                Case "مانتره سپند"
                    dayNameEnglish = "Manthresphand"
                Case "انارام"
                    dayNameEnglish = "Anaram"
                Case "اَهـنـوَد"
                    dayNameEnglish = "Ahnavad"
                Case "اَشــتَـوَد"
                    dayNameEnglish = "Ashtavad"
                Case "سِـپـَنـتـمـَد"
                    dayNameEnglish = "Sepantamad"
                Case "وهو خـشَـتره"
                    dayNameEnglish = "Vahovakhashatra"
                Case "وهیشتوایش"
                    dayNameEnglish = "Vahishtavish"
                Case "اَوُرداد"
                    dayNameEnglish = "Avordad"
            End Select
            ' Label6 is rebuilt in Persian from nabor and feast on every tick before this line, so
            ' this translation never reads its own English output. The height and visibility steps
            ' above were already decided from the Persian text, before this assignment.
            Label6.Text = feastEnglish

            ' On these days the year is left off Label7. In the Mod 4 = 1 branch every one of them
            ' is a day Label4 names Manthresphand, for example DayOfYear 42, day 29 of the month
            ' that starts at 14. The same day numbers are used in both year branches.
            If Today.DayOfYear = 42 Or Today.DayOfYear = 72 Or Today.DayOfYear = 138 Or Today.DayOfYear = 168 Or Today.DayOfYear = 198 Or Today.DayOfYear = 228 Or Today.DayOfYear = 258 Or Today.DayOfYear = 288 Or Today.DayOfYear = 318 Or Today.DayOfYear = 348 Or Today.DayOfYear = 12 Or Today.DayOfYear = 108 Then
                Label7.Text = dayNameEnglish & "-" & monthNameEnglish

            Else

                ' Example: DayOfYear 80 of 2025 gives Ourmazd from Label4, Farvardin from Label3
                ' and 3763 from Label2, so Label7 reads "Ourmazd-Farvardin-3763".
                Label7.Text = dayNameEnglish & "-" & monthNameEnglish & "-" & Label2.Text
            End If
            ' No zero padding, so 9:05:03 shows as " 9: 5: 3".
            Label1.Text = Str(TimeOfDay.Hour) & ":" & Str(TimeOfDay.Minute) & ":" & Str(TimeOfDay.Second)
            تغییررنگزمینهToolStripMenuItem.Text = "Change Background Color"
            تغییررنگنوشتههاToolStripMenuItem.Text = "Change Text Color"
            تنظیماتToolStripMenuItem.Text = "Settings"
            دربارهToolStripMenuItem1.Text = "About"
            خروجToolStripMenuItem.Text = "Exit"
            ' Form2's three labels get their English texts here, together with its exit item a few
            ' lines further down.
            Form2.Label1.Text = "In The Name Of AhouraMazda"
            Form2.Label2.Text = "Persian Calendar Specially For Zoroastrian"
            Form2.Label3.Text = "Designed By: Kaveh Rostami"
            ' Form5 and Form2 are the default form instances, so their texts are rewritten on
            ' every tick.
            Form5.CheckBox1.Text = "Zoroastrian Calendar"
            ' The check box texts match how the layout block uses them. CheckBox1 shows Label5,
            ' CheckBox2 shows Label9 (the Persian solar date), CheckBox3 shows Label8 (the
            ' Gregorian date) and CheckBox4 shows Label1 (the clock).
            Form5.CheckBox2.Text = "Hijri Calendar"
            Form5.CheckBox3.Text = "World Calendar"
            Form5.CheckBox4.Text = "Show Clock"
            ' This is Form2's own exit menu item, separate from the exit item on this form.
            Form2.خروجToolStripMenuItem.Text = "Exit"
            سفیدToolStripMenuItem1.Text = "white"
            سفیدToolStripMenuItem.Text = "white"
            سفیدToolStripMenuItem2.Text = "white"
            سفیدToolStripMenuItem3.Text = "white"
            سفیدToolStripMenuItem4.Text = "white"
            سیاهToolStripMenuItem.Text = "Black"
            سیاهToolStripMenuItem1.Text = "Black"
            سیاهToolStripMenuItem2.Text = "Black"
            سیاهToolStripMenuItem3.Text = "Black"
            سبزToolStripMenuItem.Text = "Green"
            سبزToolStripMenuItem1.Text = "Green"
            سبزToolStripMenuItem2.Text = "Green"
            سبزToolStripMenuItem3.Text = "Green"
            بنفشToolStripMenuItem.Text = "Purple"
            بنفشToolStripMenuItem1.Text = "Purple"
            بنفشToolStripMenuItem2.Text = "Purple"
            بنفشToolStripMenuItem3.Text = "Purple"
            قرمزToolStripMenuItem.Text = "Red"
            قرمزToolStripMenuItem1.Text = "Red"
            قرمزToolStripMenuItem2.Text = "Red"
            قرمزToolStripMenuItem3.Text = "Red"
            آبیToolStripMenuItem.Text = "Blue"
            آبیToolStripMenuItem1.Text = "Blue"
            آبیToolStripMenuItem2.Text = "Blue"
            آبیToolStripMenuItem3.Text = "Blue"
            زردToolStripMenuItem.Text = "Yellow"
            زردToolStripMenuItem1.Text = "Yellow"
            زردToolStripMenuItem2.Text = "Yellow"
            زردToolStripMenuItem3.Text = "Yellow"
            خاکستریToolStripMenuItem.Text = "Gray"
            خاکستریToolStripMenuItem1.Text = "Gray"
            خاکستریToolStripMenuItem2.Text = "Gray"
            انتخابدستیToolStripMenuItem.Text = "Manual Selection"
            انتخابدستیToolStripMenuItem1.Text = "Manual Selection"
            خاکستریToolStripMenuItem3.Text = "Gray"
            بدونزمینهToolStripMenuItem1.Text = "Transparent"
            خامهToolStripMenuItem.Text = "Change Fonts"
            گاهشمارماهانهToolStripMenuItem.Text = "Monthly Calendar"
            ' Fonts are reapplied from My.Settings on every tick.
            Label1.Font = My.Settings.ENUserFont
            ' All twelve labels, Label1 to Label12, take ENUserFont, read from My.Settings on
            ' every tick, so a font saved there shows on the next tick.
            Label2.Font = My.Settings.ENUserFont
            Label3.Font = My.Settings.ENUserFont
            Label4.Font = My.Settings.ENUserFont
            Label5.Font = My.Settings.ENUserFont
            Label6.Font = My.Settings.ENUserFont
            Label7.Font = My.Settings.ENUserFont
            Label8.Font = My.Settings.ENUserFont
            Label9.Font = My.Settings.ENUserFont
            Label10.Font = My.Settings.ENUserFont
            Label11.Font = My.Settings.ENUserFont
            Label12.Font = My.Settings.ENUserFont

        Else
            'فارسی
            Label1.Font = My.Settings.FAUserFont
            ' The Persian branch gives the same twelve labels FAUserFont, so the two languages
            ' keep separate font choices.
            Label2.Font = My.Settings.FAUserFont
            Label3.Font = My.Settings.FAUserFont
            Label4.Font = My.Settings.FAUserFont
            Label5.Font = My.Settings.FAUserFont
            Label6.Font = My.Settings.FAUserFont
            Label7.Font = My.Settings.FAUserFont
            Label8.Font = My.Settings.FAUserFont
            Label9.Font = My.Settings.FAUserFont
            Label10.Font = My.Settings.FAUserFont
            Label11.Font = My.Settings.FAUserFont
            Label12.Font = My.Settings.FAUserFont
            ' The Persian clock joins the parts in reverse order, seconds first.
            Label1.Text = Str(TimeOfDay.Second) & ":" & Str(TimeOfDay.Minute) & ":" & Str(TimeOfDay.Hour)
            ' Day name, then month name, then year, all read from labels filled earlier on this
            ' tick.
            Label7.Text = Label4.Text & " و " & Label3.Text & " ماهِ " & Label2.Text
            تغییررنگزمینهToolStripMenuItem.Text = "دگرگونی رنگ زمینه"
            تغییررنگنوشتههاToolStripMenuItem.Text = "دگرگونی رنگ نوشته ها"
            تنظیماتToolStripMenuItem.Text = "ساماندهی"
            دربارهToolStripMenuItem1.Text = "درباره"
            خروجToolStripMenuItem.Text = "برون رفت"

            ' Form2's three labels get Persian texts that mirror the English ones set in the other
            ' branch.
            Form2.Label1.Text = "خشنئوتره اهوره مزدا"
            Form2.Label2.Text = "گاهشمار پارسی ویژه زرتشتیان"
            Form2.Label3.Text = "تهیه کننده: کاوه رستمی"


            ' The check box order is the same as in English: Zoroastrian, Persian solar,
            ' Gregorian, clock.
            Form5.CheckBox1.Text = "گاه شمار زرتشتی"
            Form5.CheckBox2.Text = "گاه شمار هجری شمسی"
            Form5.CheckBox3.Text = "گاه شمار جهانی"
            Form5.CheckBox4.Text = "نمایش دادن ساعت"

            ' Form2's exit item gets its Persian text here, while this form's exit item gets a
            ' different Persian wording above.
            Form2.خروجToolStripMenuItem.Text = "خروج"

            سفیدToolStripMenuItem1.Text = "سفید"
            سفیدToolStripMenuItem.Text = "سفید"
            سفیدToolStripMenuItem2.Text = "سفید"
            سفیدToolStripMenuItem3.Text = "سفید"
            سفیدToolStripMenuItem4.Text = "سفید"
            سیاهToolStripMenuItem.Text = "سیاه"
            سیاهToolStripMenuItem1.Text = "سیاه"
            سیاهToolStripMenuItem2.Text = "سیاه"
            سیاهToolStripMenuItem3.Text = "سیاه"
            سبزToolStripMenuItem.Text = "سبز"
            سبزToolStripMenuItem1.Text = "سبز"
            سبزToolStripMenuItem2.Text = "سبز"
            سبزToolStripMenuItem3.Text = "سبز"
            بنفشToolStripMenuItem.Text = "بنفش"
            بنفشToolStripMenuItem1.Text = "بنفش"
            بنفشToolStripMenuItem2.Text = "بنفش"
            بنفشToolStripMenuItem3.Text = "بنفش"
            قرمزToolStripMenuItem.Text = "قرمز"
            قرمزToolStripMenuItem1.Text = "قرمز"
            قرمزToolStripMenuItem2.Text = "قرمز"
            قرمزToolStripMenuItem3.Text = "قرمز"


            آبیToolStripMenuItem.Text = "آبی"
            آبیToolStripMenuItem1.Text = "آبی"
            آبیToolStripMenuItem2.Text = "آبی"
            آبیToolStripMenuItem3.Text = "آبی"

            زردToolStripMenuItem.Text = "زرد"
            زردToolStripMenuItem1.Text = "زرد"
            زردToolStripMenuItem2.Text = "زرد"
            زردToolStripMenuItem3.Text = "زرد"

            خاکستریToolStripMenuItem.Text = "خاکستری"
            خاکستریToolStripMenuItem1.Text = "خاکستری"
            خاکستریToolStripMenuItem2.Text = "خاکستری"


            انتخابدستیToolStripMenuItem.Text = "انتخاب دستی"
            انتخابدستیToolStripMenuItem1.Text = "انتخاب دستی"
            خاکستریToolStripMenuItem3.Text = "خاکستری"
            بدونزمینهToolStripMenuItem1.Text = "بدون زمینه"
            خامهToolStripMenuItem.Text = "دگرگونی خامه"

            گاهشمارماهانهToolStripMenuItem.Text = "گاهشمار ماهانه"
        End If
    End Sub
End Class
