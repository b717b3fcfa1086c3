Public Class Form1

    ''' <summary>
    ''' Reading the clock once keeps every field on the same instant; separate Date.Now reads could
    ''' straddle a minute or midnight rollover.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ประกาศตัวแปร dtnow ให้เท่ากับเวลาปัจจุบัน
        Dim dtnow As Date = Date.Now

        '-----------------------------
        '[วิธีการแปลง Date ให้เป็น String]
        '1. เวลาที่มา เวลาปัจจุบัน dtnow จะแปลงเป็น String เพื่อแสดงถล่มเข้าไปที่ txtDateTime
        txtDateTime.Text = dtnow

        '2. เวลาที่มา Date แสดงให้เหลือเฉพาะ วัน/เดือน/ปี
        txtToday.Text = dtnow.Date
        '-----------------------------

        '3.คำสั่งสำหรับดึงข้อมูลเฉพาะตัวเลข วัน (1-31)
        txtDate.Text = dtnow.Day()

        '4. แสดงเฉพาะ "วัน" (ลำดับวันในสัปดาห์) 
        ' ลำดับวันในสปดาห์จะเริ่มจาก อา(0) จ(1) อ(2) พ(3) พฤ(4) ศ(5) ส(6)
        txtDayOfWeek.Text = dtnow.DayOfWeek

        '5. แสดงค่าตัวเลขของเดือน (มกราคม - 1)
        txtMonth.Text = dtnow.Month

        'q7:แสดงค่าตัวเลขของปี (แบบ ค.ศ.)
        txtYear1.Text = dtnow.Year

        '8. แสดงค่าตัวเลขของปี พ.ศ.
        txtYear2.Text = dtnow.Year + 543

        '9. เวลา ข้อความ 
        txtTime.Text = dtnow.ToLongTimeString()

        '10. แสดงค่าชั่วโมง นาที วินาที
        txtHour.Text = dtnow.Hour
        ' Minute runs 0-59 and shows without a leading zero, so 9:05 shows "5".
        txtMinute.Text = dtnow.Minute
        ' Second likewise runs 0-59 unpadded.
        txtSecond.Text = dtnow.Second
        '----------------------------------------
    End Sub
End Class
