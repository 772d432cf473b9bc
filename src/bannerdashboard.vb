''' <summary>
''' Builds HTML banner pages from the form's text fields and writes them into the folder named in
''' floc. Button1 writes two scrolling marquee pages: obanner.html, with the note between two
''' images, and dbanner.html, with the note as a link. Button2 and Button3 each write a matching
''' "button.html" launcher page, which opens its marquee page in a pop-up window. The launchers open
''' their marquee file by bare name, so all of these files share the floc folder. Button1 only shows
''' the launcher paths; the files themselves appear after Button2 and Button3 run.
''' </summary>
Public Class bannerdashboard


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim bannercontent(0) As String
        Dim clickbannercontent(0) As String
        ' Field values go straight into attribute and style text, so fspeed "5" and fsize "40"
        ' become scrollamount='5' and font-size:40px.
        bannercontent(0) = "<marquee behavior='scroll' direction='left' scrollamount='" & fspeed.Text & "' BGCOLOR='" & bgcolor.Text & "'><h1 style='font-size:" & fsize.Text & "px;color:" & fcolor.Text & ";font-family:" & ftype.Text & ";'><img src='" & limage.Text & "' style='width:100px;height:100px;' > " & bnote.Text & " <img src='" & timage.Text & "' style='width:100px;height:100px;' ></h1></marquee>"
        ' The font size is fixed at 30px here, and the href value comes from imlink without
        ' quotes.
        clickbannercontent(0) = "<marquee behavior='scroll' direction='left' scrollamount='" & fspeed.Text & "' BGCOLOR='" & bgcolor.Text & "'><h1 style='font-size:30px;color:" & fcolor.Text & ";font-family:" & ftype.Text & ";'><a href=" & imlink.Text & "> " & bnote.Text & "</a> </h1></marquee>"

        ' The path is floc, a backslash, the banner name and ".html", so floc C:\ban with obanner
        ' news gives C:\ban\news.html; an existing file is overwritten.
        Using writerklick As New IO.StreamWriter(floc.Text & "\" & obanner.Text & ".html")
            For Each line1 As String In bannercontent
                writerklick.WriteLine(line1)
            Next
        End Using
        Using writerklick As New IO.StreamWriter(floc.Text & "\" & dbanner.Text & ".html")
            For Each line As String In clickbannercontent
                writerklick.WriteLine(line)
            Next
        End Using
        ' These textboxes name the launcher pages that Button2 and Button3 write.
        Me.Copybanlink.Text = floc.Text & "\" & obanner.Text & "button.html"
        Me.copywslink.Text = floc.Text & "\" & dbanner.Text & "button.html"
    End Sub

    Private Sub Bannerdashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load





    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim clickbuttoncontent(0) As String

        ' The meta tag takes its http-equiv from Label16 and its content from obrate. The 1 ms
        ' timer opens obanner.html in a 2000x300 window.
        clickbuttoncontent(0) = "<html>
        <head>
            <meta http-equiv= " & Label16.Text & "  content=" & obrate.Text & " />
            </head>
                <body>
                <script type= " & Label17.Text & ">

                    function popitup() {
	                    popitup = window.open(
		                    """ & obanner.Text & ".html"",'popUpWindow','height=300,width=2000,left=10,top=10,resizable=yes,scrollbars=yes,toolbar=no,menubar=no,location=no,directories=no,status=yes,')
                    }

                setTimeout(popitup, 1);
            </script>
            Turn off pop-up blocker to display banner.<br>
            Refresh Page to force banner update.<br>
            Leave this page open and minimized.<br>
            </body>
            </html>"


        Using writerklick2 As New IO.StreamWriter(floc.Text & "\" & obanner.Text & "button.html")


            For Each line2 As String In clickbuttoncontent
                writerklick2.WriteLine(line2)
            Next

        End Using

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim clickbuttoncontent(0) As String

        ' Uses the same template as Button2, but takes its content value from wbrate and opens
        ' dbanner.html in a 300x25 window.
        clickbuttoncontent(0) = "<html>
        <head>
            <meta http-equiv= " & Label16.Text & "  content=" & wbrate.Text & " />
            </head>
                <body>
                <script type= " & Label17.Text & ">

                    function popitup() {
	                    popitup = window.open(
		                    """ & dbanner.Text & ".html"",'popUpWindow','height=25,width=300,left=10,top=10,resizable=yes,scrollbars=yes,toolbar=no,menubar=no,location=no,directories=no,status=yes,')
                    }

                setTimeout(popitup, 1);
            </script>
            Turn off pop-up blocker to display banner.<br>
            Refresh Page to force banner update.<br>
            Leave this page open and minimized.<br>
            </body>
            </html>"


        ' This name matches the path shown in copywslink by Button1.
        Using writerklick2 As New IO.StreamWriter(floc.Text & "\" & dbanner.Text & "button.html")

            For Each line2 As String In clickbuttoncontent
                writerklick2.WriteLine(line2)
            Next

        End Using
    End Sub
End Class
