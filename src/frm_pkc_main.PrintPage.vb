' Draws a one-page calculation report straight onto the print page. It shows a framed header with
' a centred title and a logo, then five stacked sections: project description, inputs, preliminary
' design with the dimension picture, materials and results, and a footer below them. Each
' section's vertical position is a fixed offset (i_y) from MarginBounds.Top, and each column sits
' at a fixed offset from MarginBounds.Left, so the layout only fits on pages whose margin area is
' large enough. All text comes from localized string arrays, form controls and shared form fields,
' and nothing is recalculated here, so the form must already show current results before printing
' starts. The page counters are reset to 1 on every call, so each print job ends after this one
' page.
Imports System.Math
Imports System.Drawing
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

#Region "PrintDocument1_PrintPage"

    ''' <summary>
    ''' Called by the printing framework for each page of PrintDocument1. Because HasMorePages is
    ''' always set to False at the end, it runs once per print job.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' i_y is the top of the current section relative to MarginBounds.Top. Each section assigns
        ' it a fixed value (45, 165, 240, 560, 665) instead of adding to the previous one, so
        ' moving one section does not shift the others.
        Dim i_y As Integer
        Dim s_text As String

        ' Outer frame covering the whole margin area. Every other element is positioned inside it.
        Dim Rect_Border As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Light gray pen, 5 units wide, used only for the frame around the dimension picture. It
        ' is not in a Using block and is disposed by hand at the end.
        Dim pen As New Pen(Color.FromArgb(240, 241, 245), 5.0F)
        ' Logo loaded from the gfx folder under the startup path. If the file is missing, the
        ' Bitmap constructor throws and nothing is printed. The file stays locked until the bitmap
        ' is disposed at the end.
        Dim pic_pkc1 As New Bitmap(Application.StartupPath & "/gfx/report_logo.bmp")

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias


        ' Both counters are forced to 1 here, so the footer's page text always shows page 1 of 1,
        ' and the check at the end stops the job after this page.
        iSeite = 1
        iSeitenAnz = 1

        Dim g As Graphics = e.Graphics
        With g
            .DrawRectangle(Pens.Black, Rect_Border)

            ' top text -----------------------------------------------------------------------------
            Using FontPrintHead As New Font("Arial", 14, FontStyle.Bold)
                s_text = sLX_PrintProject(1)
                ' Centres the title within the margins: x = Left + (Width - text width) / 2. For
                ' example, with Width 650 and a measured text width of 250, the title starts at
                ' Left + 200. CInt rounds the fractional result.
                .DrawString(s_text, FontPrintHead, Brushes.Black, e.MarginBounds.Left + CInt((e.MarginBounds.Width - .MeasureString(s_text, FontPrintHead).Width) / 2), e.MarginBounds.Top + 12)
            End Using

            ' logo
            .DrawImage(pic_pkc1, e.MarginBounds.Left + 10, e.MarginBounds.Top + 5)

            ' linie unter kopf
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + 40, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + 40)


            ' project description ------------------------------------------------------------------------------
            i_y = 45

            ' Section header band: 20 units high, starting 3 above the header text, inset by 1 on
            ' the left and 2 narrower so the black frame lines stay visible. The gradient runs
            ' from WhiteSmoke at the top to Gainsboro at the bottom. The same pattern repeats for
            ' every section.
            Dim RctFillTop As New Rectangle(e.MarginBounds.Left + 1, e.MarginBounds.Top + i_y - 3, e.MarginBounds.Width - 2, 20)
            Using BrushFillTop As New Drawing2D.LinearGradientBrush(RctFillTop, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushFillTop, RctFillTop)
            End Using

            Using FontInputHeaderBold As New Font("Arial", 10, FontStyle.Bold)
                ' Index 1 of sLX_PDescr is the section title. Indices 2 to 7 are the row labels
                ' used by the loop below.
                s_text = sLX_PDescr(1)
                .DrawString(s_text, FontInputHeaderBold, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y)
            End Using

            Using FontInputLabel As New Font("Arial", 9, FontStyle.Regular)
                ' Six rows, each with a label at Left+10 and a value from sPDescr(i) at Left+200,
                ' spaced 15 apart and starting 20 below the header. So i=0 lands at Top+65 and i=5
                ' at Top+140.
                For i As Integer = 0 To 5
                    s_text = sLX_PDescr(i + 2)
                    .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 20 + (i * 15))

                    ' An empty or blank value is printed as "-" so the row never looks missing.
                    s_text = Trim(sPDescr(i))
                    If s_text = "" Then s_text = "-"
                    ' Only the last entry (i=5) has its line feeds removed, so a multi-line
                    ' description prints on one row instead of running into the rows below.
                    If i = 5 Then s_text = Replace(s_text, vbLf, "") ' replace linebreaks in description

                    ' Values longer than 66 characters are cut to their first 65 characters plus
                    ' "...". An 80-character value becomes 68 characters, while one of exactly 66
                    ' is printed whole.
                    If s_text.Length > (66) Then s_text = s_text.Substring(0, 65) & "..." ' shorten too long values
                    .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 20 + (i * 15))
                Next
            End Using


            ' input ---------------------------------------------------------------------------
            i_y = 165

            ' line
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + i_y - 5, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + i_y - 5)

            ' Input section header band, built the same way as the one above, at i_y 165.
            Dim RctFillTop2 As New Rectangle(e.MarginBounds.Left + 1, e.MarginBounds.Top + i_y - 3, e.MarginBounds.Width - 2, 20)
            Using BrushFillTop2 As New Drawing2D.LinearGradientBrush(RctFillTop2, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushFillTop2, RctFillTop2)
            End Using

            Using FontInputHeaderBold As New Font("Arial", 10, FontStyle.Bold)
                s_text = Trim(Label_HeadInput.Text)
                .DrawString(s_text, FontInputHeaderBold, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y)
            End Using

            Using FontInputLabel As New Font("Arial", 9, FontStyle.Regular)
                s_text = Trim(Label_Input1.Text)
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 20)
                ' Points are turned into commas so the printed number uses a comma decimal
                ' separator, and then the unit is appended. Input 1 gets "Nm", input 2 gets "mm",
                ' and input 3 gets no unit.
                s_text = Replace(Trim(TextBox_Input1.Text), ".", ",") & " Nm"
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 20)

                s_text = Trim(Label_Input2.Text)
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 35)
                s_text = Replace(Trim(TextBox_Input2.Text), ".", ",") & " mm"
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 35)

                s_text = Trim(Label_Input3.Text)
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 50)
                s_text = Replace(Trim(TextBox_Input3.Text), ".", ",")
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 50)

                ' second column
                .DrawLine(Pens.Black, e.MarginBounds.Left + 316, e.MarginBounds.Top + i_y + 17, e.MarginBounds.Left + 316, e.MarginBounds.Top + i_y + 70)

                ' The second column shows the label of the chosen option by adding a stored index
                ' to a fixed base: 3 + iRB_PFAnz, 5 + iRB_PFForm, 7 + iRB_PFDINBl. For example,
                ' iRB_PFAnz = 1 reads sLX_InputLabel(4). Each label is cut at 47 characters to its
                ' first 46 plus "...".
                s_text = sLX_InputLabel(3 + iRB_PFAnz)
                If s_text.Length > (47) Then s_text = s_text.Substring(0, 46) & "..."
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 324, e.MarginBounds.Top + i_y + 20)

                s_text = sLX_InputLabel(5 + iRB_PFForm)
                If s_text.Length > (47) Then s_text = s_text.Substring(0, 46) & "..."
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 324, e.MarginBounds.Top + i_y + 35)

                s_text = sLX_InputLabel(7 + iRB_PFDINBl)
                If s_text.Length > (47) Then s_text = s_text.Substring(0, 46) & "..."
                .DrawString(s_text, FontInputLabel, Brushes.Black, e.MarginBounds.Left + 324, e.MarginBounds.Top + i_y + 50)
            End Using

            ' preliminary design ----------------------------------------------------------------------
            i_y = 240

            ' Divider 5 above the section top, matching the input section's divider.
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + i_y - 5, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + i_y - 5)

            Dim RctFillTop3 As New Rectangle(e.MarginBounds.Left + 1, e.MarginBounds.Top + i_y - 3, e.MarginBounds.Width - 2, 20)
            Using BrushFillTop3 As New Drawing2D.LinearGradientBrush(RctFillTop3, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushFillTop3, RctFillTop3)
            End Using

            Using FontInputHeaderBold As New Font("Arial", 10, FontStyle.Bold)
                ' The section title and the bold row caption come from sLX_PrintProject entries 7
                ' and 8.
                s_text = sLX_PrintProject(7)
                .DrawString(s_text, FontInputHeaderBold, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y)
            End Using

            Using FontDimInputsBold As New Font("Arial", 9, FontStyle.Bold)
                s_text = sLX_PrintProject(8)
                .DrawString(s_text, FontDimInputsBold, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 30)
                ' The status bar text is shown in bold as the row value and cut when longer than
                ' 68 characters to its first 67 plus "...".
                s_text = Trim(ToolStripStatusLabel_PF.Text)
                If s_text.Length > (68) Then s_text = s_text.Substring(0, 67) & "..."
                .DrawString(s_text, FontDimInputsBold, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 30)
            End Using

            ' A 309 x 259 backdrop along the right margin, starting 58 below the section top. Both
            ' gradient colours are the same value, so it fills flat in the same gray as the
            ' picture frame pen.
            Dim Rct_PreDesign As New Rectangle(e.MarginBounds.Left + e.MarginBounds.Width - 310, e.MarginBounds.Top + i_y + 58, 309, 259)
            Using BrushPreDesign As New Drawing2D.LinearGradientBrush(Rct_PreDesign, Color.FromArgb(240, 241, 245), Color.FromArgb(240, 241, 245), Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushPreDesign, Rct_PreDesign)
            End Using

            ' Rectangle1 (300 x 250) sits 5 inside the backdrop. The image is drawn at the picture
            ' box's on-screen size, 5 from the right margin, so the frame only matches the image
            ' when the picture box is 300 x 250. A Nothing image makes DrawImage throw.
            Dim Rectangle1 As New Rectangle(e.MarginBounds.Left + e.MarginBounds.Width - 305, e.MarginBounds.Top + i_y + 63, 300, 250)
            .DrawImage(PictureBox_Dim.Image, e.MarginBounds.Left + e.MarginBounds.Width - PictureBox_Dim.Width - 5, e.MarginBounds.Top + i_y + 63, PictureBox_Dim.Width, PictureBox_Dim.Height)
            .DrawRectangle(pen, Rectangle1)
            ' Two black lines form the top and left edges of the picture area, 9 units left of the
            ' image. The vertical line runs 7 past the picture's height.
            .DrawLine(Pens.Black, e.MarginBounds.Left + e.MarginBounds.Width - PictureBox_Dim.Width - 9, e.MarginBounds.Top + i_y + 58, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + i_y + 58)
            .DrawLine(Pens.Black, e.MarginBounds.Left + e.MarginBounds.Width - PictureBox_Dim.Width - 9, e.MarginBounds.Top + i_y + 58, e.MarginBounds.Left + e.MarginBounds.Width - PictureBox_Dim.Width - 9, e.MarginBounds.Top + PictureBox_Dim.Height + i_y + 58 + 7)

            ' Geometry rows: a label at Left+10 and a value at Left+200. Rows sit at +75, +90,
            ' +105 and +120, then +165 and +180, then +225 and +240, leaving blank gaps between
            ' the groups beside the picture.
            Using FontGeo As New Font("Arial", 9, FontStyle.Regular)
                s_text = Label_Geo1.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 75)
                s_text = Label_Geo_PFB.Text & " mm"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 75)

                s_text = Label_Geo2.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 90)
                s_text = Label_Geo_PFH.Text & " mm"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 90)

                s_text = Label_Geo4.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 105)
                ' The length is formatted from the dPKC_PFL field with ToString (current culture)
                ' rather than read from a label.
                s_text = dPKC_PFL.ToString & " mm"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 105)

                s_text = Label_Geo3.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 120)
                s_text = Label_Geo_PFR1.Text & " mm"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 120)

                s_text = Label_Geo5.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 165)
                ' Value followed by its tolerance in parentheses, both given in mm.
                s_text = Label_Geo_WT1.Text & " mm (" & Label_Geo_WT1_Tol.Text & " mm)"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 165)

                s_text = Label_Geo6.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 180)
                s_text = Label_Geo_WL1.Text & " mm (" & Label_Geo_WL1_Tol.Text & " mm )"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 180)

                s_text = Label_Geo7.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 225)
                s_text = Label_Geo_NT2.Text & " mm (" & Label_Geo_NT2_Tol.Text & " mm)"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 225)

                s_text = Label_Geo8.Text
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 240)
                s_text = TextBox_Input5.Text & " mm"
                .DrawString(s_text, FontGeo, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 240)
            End Using


            ' materials ------------------------------------------------------------------
            i_y = 560

            ' The materials section starts at 560. That is 320 below the design section, which
            ' leaves room for the backdrop that ends 58 + 259 = 317 below it.
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + i_y - 5, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + i_y - 5)


            Dim RctFillTop4 As New Rectangle(e.MarginBounds.Left + 1, e.MarginBounds.Top + i_y - 3, e.MarginBounds.Width - 2, 20)
            Using BrushFillTop4 As New Drawing2D.LinearGradientBrush(RctFillTop4, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushFillTop4, RctFillTop4)
            End Using

            Using FontInputHeaderBold As New Font("Arial", 10, FontStyle.Bold)
                s_text = Trim(Label_HeadMat.Text)
                .DrawString(s_text, FontInputHeaderBold, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y)
            End Using

            Using FontDimInputsBold As New Font("Arial", 9, FontStyle.Bold)
                ' Three column headers, 144 apart, at Left+200, +344 and +488. The cells below use
                ' the same x positions.
                s_text = sLX_PrintProject(9)
                .DrawString(s_text, FontDimInputsBold, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y)
                s_text = sLX_PrintProject(10)
                .DrawString(s_text, FontDimInputsBold, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y)
                s_text = sLX_PrintProject(11)
                .DrawString(s_text, FontDimInputsBold, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y)
            End Using

            Using FontDimInputs As New Font("Arial", 9, FontStyle.Regular)
                ' The first materials row has a caption. The row at +35 has none and reads as a
                ' continuation of it, and the rows at +50, +65 and +80 have their own captions.
                s_text = sLX_PrintProject(12)
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 20)
                s_text = Label_MatWelle1.Text
                ' Every materials cell longer than 21 characters is cut to its first 20 plus
                ' "...", keeping it inside its 144-wide column.
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 20)
                s_text = Label_MatNabe1.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y + 20)
                s_text = Label_MatPF1.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y + 20)

                s_text = Label_MatWelle2.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 35)
                s_text = Label_MatNabe2.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y + 35)
                s_text = Label_MatPF2.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y + 35)

                s_text = sLX_PrintProject(13)
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 50)
                s_text = Label_MatWelle3.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 50)
                s_text = Label_MatNabe3.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y + 50)
                s_text = Label_MatPF3.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y + 50)

                ' This row's caption comes from sLX_Mat_Header_Label instead of sLX_PrintProject.
                ' Its values are read directly from three text boxes.
                s_text = sLX_Mat_Header_Label(6)
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 65)
                s_text = TextBox_Input6.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 65)
                s_text = TextBox_Input7.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y + 65)
                s_text = TextBox_Input8.Text
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y + 65)

                s_text = sLX_PrintProject(14)
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 80)
                ' The unit is added before the length check, so long values can lose part of their
                ' unit. A 15-character value plus " N/mm²" gives 21 characters and prints whole,
                ' but a 16-character value gives 22 and is cut to 20 plus "...".
                s_text = Label_MatWelle_pzul.Text & " N/mm²"
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 200, e.MarginBounds.Top + i_y + 80)
                s_text = Label_MatNabe_pzul.Text & " N/mm²"
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 344, e.MarginBounds.Top + i_y + 80)
                s_text = Label_MatPF_pzul.Text & " N/mm²"
                If s_text.Length > (21) Then s_text = s_text.Substring(0, 20) & "..."
                .DrawString(s_text, FontDimInputs, Brushes.Black, e.MarginBounds.Left + 488, e.MarginBounds.Top + i_y + 80)
            End Using

            ' results --------------------------------------------------------------------
            i_y = 665

            ' The results section starts at 665. The last materials row is at 560 + 80 = 640.
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + i_y - 5, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + i_y - 5)

            Dim RctFillTop6 As New Rectangle(e.MarginBounds.Left + 1, e.MarginBounds.Top + i_y - 3, e.MarginBounds.Width - 2, 20)
            Using BrushFillTop6 As New Drawing2D.LinearGradientBrush(RctFillTop6, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(BrushFillTop6, RctFillTop6)
            End Using

            Using FontHeadResult As New Font("Arial", 10, FontStyle.Bold)
                s_text = Trim(Label_HeadResults.Text)
                .DrawString(s_text, FontHeadResult, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y)
            End Using

            Using FontDimResultsBold As New Font("Arial", 9, FontStyle.Bold)
                ' The two result column headers sit at Left+280 and Left+450, matching the value
                ' columns below.
                s_text = sLX_Results(2)
                .DrawString(s_text, FontDimResultsBold, Brushes.Black, e.MarginBounds.Left + 280, e.MarginBounds.Top + i_y)
                s_text = sLX_Results(3)
                .DrawString(s_text, FontDimResultsBold, Brushes.Black, e.MarginBounds.Left + 450, e.MarginBounds.Top + i_y)
            End Using

            Using FontDimResults As New Font("Arial", 9, FontStyle.Regular)
                ' Prints the first ten rows of DataGridView1, 15 apart. The grid must have at
                ' least ten rows, or Rows(i) throws for the missing index.
                For i As Integer = 0 To 9
                    ' Cell 0 is the row caption, shown with a colon. Cells 1 and 2 are value and
                    ' unit for the first column, and cells 3 and 4 are value and unit for the
                    ' second.
                    s_text = DataGridView1.Rows(i).Cells(0).Value & ":"
                    .DrawString(s_text, FontDimResults, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + i_y + 20 + (i * 15))
                    s_text = DataGridView1.Rows(i).Cells(1).Value & " " & DataGridView1.Rows(i).Cells(2).Value
                    ' Only row 2 gets a coloured background. The fill is drawn before the
                    ' DrawString below, so the text lands on top of it.
                    If i = 2 Then

                        Dim RctFillResults1 As New Rectangle(e.MarginBounds.Left + 280, e.MarginBounds.Top + i_y + 20 + (i * 15), 160, 14)
                        Dim RctFillResults2 As New Rectangle(e.MarginBounds.Left + 450, e.MarginBounds.Top + i_y + 20 + (i * 15), 160, 14)

                        ' Select Case takes the first matching case. For dPKC_SW, 0.9 gives a
                        ' white-to-red fill, 1.05 gives white-to-yellow, and 1.1 or more gives no
                        ' fill.
                        Select Case dPKC_SW
                            Case Is < 1
                                Using BrushFillResults1 As New Drawing2D.LinearGradientBrush(RctFillResults1, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical)
                                    .FillRectangle(BrushFillResults1, RctFillResults1)
                                End Using
                            Case Is < 1.1D
                                Using BrushFillResults1 As New Drawing2D.LinearGradientBrush(RctFillResults1, Color.White, Color.Yellow, Drawing2D.LinearGradientMode.Vertical)
                                    .FillRectangle(BrushFillResults1, RctFillResults1)
                                End Using
                        End Select

                        ' Same thresholds for dPKC_SN, applied to the second column's rectangle at
                        ' Left+450.
                        Select Case dPKC_SN
                            Case Is < 1
                                Using BrushFillResults1 As New Drawing2D.LinearGradientBrush(RctFillResults2, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical)
                                    .FillRectangle(BrushFillResults1, RctFillResults2)
                                End Using

                            Case Is < 1.1D
                                Using BrushFillResults1 As New Drawing2D.LinearGradientBrush(RctFillResults2, Color.White, Color.Yellow, Drawing2D.LinearGradientMode.Vertical)
                                    .FillRectangle(BrushFillResults1, RctFillResults2)
                                End Using
                        End Select

                    End If

                    .DrawString(s_text, FontDimResults, Brushes.Black, e.MarginBounds.Left + 280, e.MarginBounds.Top + i_y + 20 + (i * 15))
                    s_text = DataGridView1.Rows(i).Cells(3).Value & " " & DataGridView1.Rows(i).Cells(4).Value
                    .DrawString(s_text, FontDimResults, Brushes.Black, e.MarginBounds.Left + 450, e.MarginBounds.Top + i_y + 20 + (i * 15))
                Next
            End Using

            ' footer --------------------------------------------------------------------
            .DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 55, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 55)

            ' Footer lines sit at 48, 33 and 18 above the bottom margin, 15 apart, under a divider
            ' 55 above it.
            Using FontFooter As New Font("Arial", 8, FontStyle.Regular)

                ' Text from sLX_PrintProject(3) followed by the running application's version.
                s_text = sLX_PrintProject(3) & Application.ProductVersion
                .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + e.MarginBounds.Height - 48)

                s_text = sLX_PrintProject(4) & ToolStripStatusLabel_Date.Text & "   " & ToolStripStatusLabel_Time.Text
                .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + e.MarginBounds.Height - 33)

                ' The full file name of the current project, after its caption.
                s_text = sLX_PrintProject(2) & sPKC_FileNameFull
                .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + e.MarginBounds.Height - 18)

                ' Picks one of three footer layouts. If Val(sLicNr) < 71 and not shareware, only
                ' the page text is printed, on the bottom line at Left+510. For example, sLicNr
                ' "70" takes this branch and "71" falls to the last one. Val returns 0 for
                ' non-numeric text, which also lands here.
                If Val(sLicNr) < 71 And bShareware = False Then
                    s_text = sLX_PrintProject(5) & iSeite & sLX_PrintProject(6) & iSeitenAnz
                    .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 510, e.MarginBounds.Top + e.MarginBounds.Height - 18)
                ElseIf bShareware = True Then
                    ' Shareware layout: the toolbar notice text and the page text on the two upper
                    ' footer lines at Left+450.
                    s_text = sLX_Main_ToolBar(3)
                    .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 450, e.MarginBounds.Top + e.MarginBounds.Height - 48)

                    s_text = sLX_PrintProject(5) & iSeite & sLX_PrintProject(6) & iSeitenAnz
                    .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 450, e.MarginBounds.Top + e.MarginBounds.Height - 33)
                Else
                    ' Remaining case (not shareware, license value 71 or more): sLX_General(16)
                    ' and the page text at Left+480.
                    s_text = sLX_General(16)
                    .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 480, e.MarginBounds.Top + e.MarginBounds.Height - 48)

                    s_text = sLX_PrintProject(5) & iSeite & sLX_PrintProject(6) & iSeitenAnz
                    .DrawString(s_text, FontFooter, Brushes.Black, e.MarginBounds.Left + 480, e.MarginBounds.Top + e.MarginBounds.Height - 33)
                End If

            End Using

            ' shareware note
            ' The notice is repeated four times, 260 apart, at Top + 100, 360, 620 and 880.
            If bShareware Then
                ' The large notice is drawn after all other content, so it overlays the report
                ' instead of being hidden by fills.
                Using FontShareware As New Font("Arial", 26, FontStyle.Bold)
                    s_text = sLX_Main_ToolBar(3)
                    For i As Integer = 0 To 3
                        .DrawString(s_text, FontShareware, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + 100 + (i * 260))
                    Next
                End Using
            End If


            ' document settings ----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            If iSeite < iSeitenAnz Then
                iSeite = iSeite + 1
                e.HasMorePages = True
            Else
                ' With both counters set to 1 at the start, this branch always runs and ends the
                ' print job after this page.
                e.HasMorePages = False
            End If

        End With
        ' Releases the pen and the logo bitmap created at the top, which also frees the lock on
        ' the logo file. Fonts and brushes were already released by their Using blocks.
        pen.Dispose()
        pic_pkc1.Dispose()
    End Sub

#End Region

End Class
