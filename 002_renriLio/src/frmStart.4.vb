' Builds a two-page, letter-size PDF report from the forms' current contents, with labels in
' English, French or Spanish depending on the English and French flags. After the user picks a
' target in a save dialog, content is added to one iTextSharp Document from top to bottom. The
' first page holds the logo, title header, general information, axle, analysis-parameter and
' pavement-structure tables. The second page repeats the header and general information, then adds
' the damage table, an optional deformation plot exported through OxyPlot to a temporary PNG, and
' two indicator ratios. The writer must be bound before Open, Open must precede every Add, and
' Close must finish before the file is offered for opening; any exception lands in one Catch that
' closes the stream and reports the failure.
Imports System.IO
Imports System.Net.Mail
Imports System.Data.OleDb
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.xml
Imports iTextSharp.text.pdf
Imports OxyPlot.Wpf

Partial Public Class frmStart
    Inherits Form

#Region "PDF"

    ''' <summary>
    ''' Builds the report only after the user confirms a file in the save dialog; cancelling skips
    ''' everything except the cursor reset at the end. Every step that can throw, from creating the
    ''' file to exporting the plot, sits inside one Try, so a failure ends with the stream closed
    ''' and a localized error box rather than an unhandled exception.
    ''' </summary>
    Public Sub Imprimir_PDF() 'Imprimir la pantalla PDF en tiempo real

        ' Sets the process working directory to the executable's folder before the dialog opens;
        ' the same folder becomes the dialog's starting location below.
        ChDir(My.Application.Info.DirectoryPath)
        Dim im_path As String = My.Application.Info.DirectoryPath

        ' Right(…, 1) checks only the last character, so a path that already ends in a backslash,
        ' such as a drive root, is not given a second one, while a folder path like C:\App becomes
        ' C:\App\.
        If Microsoft.VisualBasic.Right(im_path, 1) <> "\" Then
            im_path = im_path & "\" 'Append the "\" to the path.
        End If

        Dim im As New SaveFileDialog() ' For the file.
        im.InitialDirectory = im_path
        ' The dialog offers only the PDF filter, so the single filter index is 1.
        im.Filter = "PDF files (*.pdf)|*.pdf"
        im.FilterIndex = 1
        ' RestoreDirectory puts the working directory back after the user browses elsewhere, so
        ' the folder set by ChDir still holds once the dialog closes.
        im.RestoreDirectory = True

        ' Any result other than OK, such as Cancel or closing the dialog, leaves the file system
        ' untouched and skips straight to the cursor reset.
        If im.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Dim im_Document As String
            im_Document = im.FileName

            ' The wait cursor stays on for the whole build and is reset after the If block,
            ' whether the report succeeded or failed.
            Me.Cursor = Cursors.WaitCursor

            ' Letter size is 612 by 792 points, and the margins are 15 left, 15 right, 30 top and
            ' 30 bottom. The text width is therefore 582 points, and every table set to 95 percent
            ' spans about 553 points.
            Dim document As New Document(PageSize.LETTER, 15, 15, 30, 30)
            ' Declared outside the Try so the Catch can close it; it stays Nothing if the
            ' FileStream constructor itself fails.
            Dim pdfStream As FileStream = Nothing

            Try

                ' FileMode.Create truncates an existing file of the chosen name, so picking an
                ' existing report overwrites it.
                pdfStream = New FileStream(im_Document, FileMode.Create)
                ' The writer must be bound to the document and stream before document.Open, or the
                ' document has no output; the instance is kept in pdfWrite.
                pdfWrite = PdfWriter.GetInstance(document, pdfStream)

                ' Each font is a copy of a FontFactory font, and the literal 08 is simply 8
                ' points. Body text uses 8 points, section titles 10, the page header 12 and the
                ' main title 16.
                Dim font As Font = New Font(FontFactory.GetFont("Helvetica", 08, Font.NORMAL))
                Dim fontbold As Font = New Font(FontFactory.GetFont("Helvetica", 08, Font.BOLD))
                ' The Symbol font draws Latin letters as Greek glyphs; it is used only for the
                ' single header cell whose text is m.
                Dim fontSimbol As Font = New Font(FontFactory.GetFont("Symbol", 08, Font.BOLD))
                Dim fontTitleSection As Font = New Font(FontFactory.GetFont("Helvetica", 10, Font.BOLD))
                Dim fontTitle As Font = New Font(FontFactory.GetFont("Helvetica", 16, Font.BOLD))
                Dim fontHeader As Font = New Font(FontFactory.GetFont("Helvetica", 12, Font.BOLD))
                ' One borderless blank cell instance is added wherever a column must be skipped,
                ' both as left and right padding in the data tables and in spacer rows. Each block
                ' below adds cells in exact multiples of its table's column count, so rows stay
                ' complete.
                Dim cellEmpty As New PdfPCell(New Phrase(""))

                cellEmpty.Border = 0

                ' Add calls are only valid once the document is open, so everything added to the
                ' PDF comes after this line.
                document.Open()

                ' The embedded logo resource is written to the temporary folder as Logo.png,
                ' replacing any earlier copy, because Image.GetInstance is given a file path.
                Dim imagePath As String = Path.GetTempPath() & "Logo.png"
                My.Resources.Chairei3c.Save(imagePath)
                Dim png As Image = Image.GetInstance(imagePath)
                ' ScaleToFit keeps the aspect ratio while sizing the logo to fit inside a 110 by
                ' 140 point box.
                png.ScaleToFit(110.0F, 140.0F)
                png.SpacingBefore = 20.0F
                png.SpacingAfter = 10.0F
                ' The absolute position puts the logo's lower-left corner 40 points from the left
                ' edge and 702 points up from the bottom of the 792-point page, in the top-left
                ' area. It does not depend on where the flowing content currently is.
                png.SetAbsolutePosition(40.0F, 702.0F)

                document.Add(png) 'add logo

                ' Three columns with relative widths 4 : 9.5 : 1.5 split the 553-point width into
                ' roughly 147, 350 and 55 points. The title text goes in the wide middle column,
                ' and the outer blank cells leave room beside it, including the logo's area on the
                ' left.
                Dim table1 As New PdfPTable(3)
                Dim cell, cell2, cell3, cell4, cell5, cell6, cell7 As PdfPCell
                table1.WidthPercentage = 95
                Dim column1Widths1() As Single = {4.0F, 9.5F, 1.5F}
                table1.SetWidths(column1Widths1)

                table1.AddCell(cellEmpty)
                ' The language comes from two flags tested in order: English wins if both are set,
                ' French is next, and any other state falls through to Spanish. The same three-way
                ' test repeats for every translated label in the report.
                If English = True Then
                    cell = New PdfPCell(New Phrase("Report on damage caused by non-standard vehicles on the pavement", fontTitle))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Rapport sur les dommages causés par des véhicules hors normes sur la chaussée", fontTitle))
                Else
                    cell = New PdfPCell(New Phrase("Informe de daños causados por vehículos no convencionales en el pavimento", fontTitle))
                End If
                cell.Border = 0
                table1.AddCell(cell)
                table1.AddCell(cellEmpty)

                table1.AddCell(cellEmpty)
                If English = True Then
                    cell = New PdfPCell(New Phrase("Generated with zalbeTor-JALVETRA analysis software", fontbold))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Généré avec le logiciel d'analyse zalbeTor-JALVETRA", fontbold))
                Else
                    cell = New PdfPCell(New Phrase("Generado con el software de análisis zalbeTor-JALVETRA", fontbold))
                End If
                cell.Border = 0
                table1.AddCell(cell)
                table1.AddCell(cellEmpty)

                table1.AddCell(cellEmpty)
                ' This institution line has no translation and reads the same in all three
                ' languages.
                cell = New PdfPCell(New Phrase("Chaire zalbeTor, phase 2 - Université Valvovia", font))
                cell.Border = 0
                table1.AddCell(cell)
                table1.AddCell(cellEmpty)

                ' Three rows of three cells, nine in total, complete the header; the blank
                ' paragraph that follows is the only gap before the general information table.
                document.Add(table1) 'add header

                document.Add(New Paragraph(" "))

                ' General information table with four columns of relative widths 1.5 : 6.3 : 2.3 :
                ' 2.0, each row pairing a bold label with its value twice. The four spacer cells
                ' below form a blank first row.
                Dim datosH As New PdfPTable(4) 'Generales
                Dim column1Widths4() As Single = {1.5F, 6.3F, 2.3F, 2.0F}
                datosH.WidthPercentage = 95
                datosH.SetWidths(column1Widths4)

                datosH.AddCell(cellEmpty)
                datosH.AddCell(cellEmpty)
                datosH.AddCell(cellEmpty)
                datosH.AddCell(cellEmpty)

                ' Every MDI child is cast to frmMain; a child of any other type makes CType throw,
                ' which lands in the Catch and abandons the whole report. Each child contributes
                ' five rows of four cells, so several children stack their blocks in one table,
                ' and with none the table holds only the blank row.
                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)
                    cell = New PdfPCell(New Phrase(frm.LabelNom.Text.ToString, fontbold))
                    ' Border values follow the iTextSharp rectangle flags: 0 is none, 1 is top, 2
                    ' is bottom and 3 is top plus bottom. In this table the first row of each
                    ' block is ruled above and the location row is ruled below, framing the block.
                    cell.Border = 1
                    datosH.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.txtNomProjet.Text.ToString, font))
                    ' The project name cell is given a fixed height of 10 points instead of
                    ' growing with its text.
                    cell2.FixedHeight = 10.0F
                    cell2.Border = 1
                    datosH.AddCell(cell2)

                    If English = True Then
                        cell3 = New PdfPCell(New Phrase("Report date", fontbold))
                    ElseIf French = True Then
                        cell3 = New PdfPCell(New Phrase("Date du rapport", fontbold))
                    Else
                        cell3 = New PdfPCell(New Phrase("Fecha del reporte", fontbold))
                    End If
                    cell3.Border = 1
                    datosH.AddCell(cell3)

                    ' The timestamp is taken once and stored in Info.date_Report; the second
                    ' page's header reads that field back instead of calling Date.Now again, so
                    ' both pages show the same moment. It reaches the Phrase as text in the
                    ' current culture's date format.
                    Info.date_Report = Date.Now
                    cell4 = New PdfPCell(New Phrase(Info.date_Report, font))
                    cell4.Border = 1
                    datosH.AddCell(cell4)

                    ' Two spacers fill the first two columns of the second row, pushing the report
                    ' identifier label and value into the third and fourth columns.
                    datosH.AddCell(cellEmpty)
                    datosH.AddCell(cellEmpty)

                    cell3 = New PdfPCell(New Phrase(frm.lblReportId.Text.ToString, fontbold))
                    cell3.Border = 0
                    datosH.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(frm.txtReportId.Text.ToString, font))
                    cell4.Border = 0
                    datosH.AddCell(cell4)

                    If English = True Then
                        cell = New PdfPCell(New Phrase("Prepared by", fontbold))
                    ElseIf French = True Then
                        cell = New PdfPCell(New Phrase("Préparé par", fontbold))
                    Else
                        cell = New PdfPCell(New Phrase("Preparado por", fontbold))
                    End If
                    cell.Border = 0
                    datosH.AddCell(cell)
                    ' Preparer and license come from the shared Info object, not from the child
                    ' form, so every child's block shows the same two values.
                    cell2 = New PdfPCell(New Phrase(Info.ProjResp, font))
                    cell2.Border = 0
                    datosH.AddCell(cell2)

                    If English = True Then
                        cell3 = New PdfPCell(New Phrase("Professional license", fontbold))
                    ElseIf French = True Then
                        cell3 = New PdfPCell(New Phrase("Licence professionnelle", fontbold))
                    Else
                        cell3 = New PdfPCell(New Phrase("Licencia profesional", fontbold))
                    End If
                    cell3.Border = 0
                    datosH.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(Info.License, font))
                    cell4.Border = 0
                    datosH.AddCell(cell4)

                    If English = True Then
                        cell = New PdfPCell(New Phrase("Section location", fontbold))
                    ElseIf French = True Then
                        cell = New PdfPCell(New Phrase("Localisation de la section", fontbold))
                    Else
                        cell = New PdfPCell(New Phrase("Ubicación del tramo", fontbold))
                    End If
                    cell.Border = 2
                    datosH.AddCell(cell)

                    Dim infoSection As String

                    ' Joins the non-empty fields Ville, Secteur, NomRue, DivisionTerr, Chainage
                    ' and Otro in that fixed order, each preceded by a space and followed by a
                    ' period. With only Ville set to A and Chainage set to B the result is " A.
                    ' B.", leading space included; if all are empty the cell stays blank.
                    infoSection = ""
                    If Info.Ville <> "" Then
                        infoSection = infoSection & " " & Info.Ville & "."
                    End If
                    If Info.Secteur <> "" Then
                        infoSection = infoSection & " " & Info.Secteur & "."
                    End If
                    If Info.NomRue <> "" Then
                        infoSection = infoSection & " " & Info.NomRue & "."
                    End If
                    If Info.DivisionTerr <> "" Then
                        infoSection = infoSection & " " & Info.DivisionTerr & "."
                    End If
                    If Info.Chainage <> "" Then
                        infoSection = infoSection & " " & Info.Chainage & "."
                    End If
                    If Info.Otro <> "" Then
                        infoSection = infoSection & " " & Info.Otro & "."
                    End If

                    cell2 = New PdfPCell(New Phrase(infoSection, font))
                    cell2.Border = 2
                    datosH.AddCell(cell2)

                    ' Two blank cells with bottom borders continue the rule under the location row
                    ' across the last two columns; the four spacers after them add an empty row
                    ' that separates this child's block from the next.
                    cell3 = New PdfPCell(New Phrase(" ", font))
                    cell3.Border = 2
                    datosH.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(" ", font))
                    cell4.Border = 2
                    datosH.AddCell(cell4)

                    datosH.AddCell(cellEmpty)
                    datosH.AddCell(cellEmpty)
                    datosH.AddCell(cellEmpty)
                    datosH.AddCell(cellEmpty)
                Next

                ' The table is added only after all children are processed, so their blocks appear
                ' as one continuous table.
                document.Add(datosH)
                document.Add(New Paragraph(" "))

                If English = True Then
                    document.Add(New Paragraph("     Axle configuration of the vehicle under study", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Configuration des essieux du véhicule à l'étude", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Configuración de los ejes del vehículo en estudio", fontTitleSection))
                End If

                document.Add(New Paragraph(" "))

                ' Axle table with five equal columns, each one fifth of the width; the outer two
                ' hold spacers so the grid's first three columns land in the middle three.
                Dim dataFlow As New PdfPTable(5) 'Generales
                Dim column1Widths14() As Single = {2.0F, 2.0F, 2.0F, 2.0F, 2.0F}
                dataFlow.WidthPercentage = 95
                dataFlow.SetWidths(column1Widths14)

                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)

                    dataFlow.AddCell(cellEmpty)
                    ' Headers come from the first three columns of the child's tbl_Axles grid; a
                    ' grid with fewer than three columns throws and the report is abandoned in the
                    ' Catch. Only these three columns are exported, whatever else the grid holds.
                    cell = New PdfPCell(New Phrase(frm.tbl_Axles.Columns(0).HeaderText, fontbold))
                    cell.HorizontalAlignment = Element.ALIGN_LEFT
                    cell.Border = 3
                    dataFlow.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.tbl_Axles.Columns(1).HeaderText, fontbold))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 3
                    dataFlow.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(frm.tbl_Axles.Columns(2).HeaderText, fontbold))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 3
                    dataFlow.AddCell(cell3)
                    dataFlow.AddCell(cellEmpty)

                    ' One PDF row is made per grid row, from cells 0 to 2; an empty grid skips the
                    ' loop and leaves only the header and summary rows. Each cell value is an
                    ' object passed where Phrase expects text, so it is converted to its string
                    ' form.
                    For i As Integer = 0 To frm.tbl_Axles.Rows.Count - 1
                        dataFlow.AddCell(cellEmpty)
                        cell = New PdfPCell(New Phrase(frm.tbl_Axles.Rows(i).Cells(0).Value, font))
                        cell.HorizontalAlignment = Element.ALIGN_LEFT
                        cell.Border = 0
                        dataFlow.AddCell(cell)
                        cell2 = New PdfPCell(New Phrase(frm.tbl_Axles.Rows(i).Cells(1).Value, font))
                        cell2.HorizontalAlignment = Element.ALIGN_LEFT
                        cell2.Border = 0
                        dataFlow.AddCell(cell2)
                        cell3 = New PdfPCell(New Phrase(frm.tbl_Axles.Rows(i).Cells(2).Value, font))
                        cell3.HorizontalAlignment = Element.ALIGN_LEFT
                        cell3.Border = 0
                        dataFlow.AddCell(cell3)
                        dataFlow.AddCell(cellEmpty)
                    Next i

                    ' The gross weight row is ruled above: a blank bordered cell sits under the
                    ' first grid column, then LabelGVW and txtGVW sit under the second and third.
                    dataFlow.AddCell(cellEmpty)
                    cell = New PdfPCell(New Phrase(" ", font))
                    cell.Border = 1
                    dataFlow.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.LabelGVW.Text.ToString, font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 1
                    dataFlow.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(frm.txtGVW.Text.ToString, font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 1
                    dataFlow.AddCell(cell3)
                    dataFlow.AddCell(cellEmpty)

                    ' The speed row leaves the first data column as a borderless spacer and rules
                    ' only the label and value below, so the speed pair sits directly under the
                    ' gross weight pair and closes the block.
                    dataFlow.AddCell(cellEmpty)
                    dataFlow.AddCell(cellEmpty)

                    cell2 = New PdfPCell(New Phrase(frm.LabelSpeed.Text.ToString, font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 2
                    dataFlow.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(frm.txtSpeed.Text.ToString, font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 2
                    dataFlow.AddCell(cell3)
                    dataFlow.AddCell(cellEmpty)

                Next

                document.Add(dataFlow)
                document.Add(New Paragraph(" "))
                If English = True Then
                    document.Add(New Paragraph("     Parameters and conditions of analysis", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Les paramètres et les conditions d'analyse", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Parámetros y condiciones de análisis", fontTitleSection))
                End If
                document.Add(New Paragraph(" "))

                ' Analysis parameters table, with the same five equal columns and padding as the
                ' axle table but filled from the child's tblPerformance grid.
                Dim dataFrame1 As New PdfPTable(5) 'Geological & Arranged
                Dim column1Widths15() As Single = {2.0F, 2.0F, 2.0F, 2.0F, 2.0F}
                dataFrame1.WidthPercentage = 95
                dataFrame1.SetWidths(column1Widths15)

                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)

                    dataFrame1.AddCell(cellEmpty)
                    ' As with the axle grid, only columns 0 to 2 of tblPerformance are used, and
                    ' at least three must exist.
                    cell = New PdfPCell(New Phrase(frm.tblPerformance.Columns(0).HeaderText, fontbold))
                    cell.HorizontalAlignment = Element.ALIGN_LEFT
                    cell.Border = 3
                    dataFrame1.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.tblPerformance.Columns(1).HeaderText, fontbold))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 3
                    dataFrame1.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(frm.tblPerformance.Columns(2).HeaderText, fontbold))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 3
                    dataFrame1.AddCell(cell3)
                    dataFrame1.AddCell(cellEmpty)

                    For i As Integer = 0 To frm.tblPerformance.Rows.Count - 1
                        dataFrame1.AddCell(cellEmpty)
                        cell = New PdfPCell(New Phrase(frm.tblPerformance.Rows(i).Cells(0).Value, font))
                        cell.HorizontalAlignment = Element.ALIGN_LEFT
                        cell.Border = 0
                        dataFrame1.AddCell(cell)
                        cell2 = New PdfPCell(New Phrase(frm.tblPerformance.Rows(i).Cells(1).Value, font))
                        cell2.HorizontalAlignment = Element.ALIGN_LEFT
                        cell2.Border = 0
                        dataFrame1.AddCell(cell2)
                        cell3 = New PdfPCell(New Phrase(frm.tblPerformance.Rows(i).Cells(2).Value, font))
                        cell3.HorizontalAlignment = Element.ALIGN_LEFT
                        cell3.Border = 0
                        dataFrame1.AddCell(cell3)
                        dataFrame1.AddCell(cellEmpty)
                    Next i

                    dataFrame1.AddCell(cellEmpty)
                    ' The station label is read from frmConditions, while the station and season
                    ' values come from the current child; the season fills the third data column
                    ' of this row.
                    cell = New PdfPCell(New Phrase(frmConditions.lbStation.Text.ToString, fontbold))
                    cell.Border = 1
                    dataFrame1.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.txtStation.Text.ToString, font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 1
                    dataFrame1.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(frm.txtSeason.Text.ToString, font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 1
                    dataFrame1.AddCell(cell3)
                    dataFrame1.AddCell(cellEmpty)

                    dataFrame1.AddCell(cellEmpty)

                    ' The air temperature row closes the block with a bottom rule; its third data
                    ' cell is blank so the rule spans all three data columns.
                    cell = New PdfPCell(New Phrase(frm.lbAirTemp.Text.ToString, fontbold))
                    cell.Border = 2
                    dataFrame1.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.txtTemperature.Text.ToString, font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 2
                    dataFrame1.AddCell(cell2)

                    cell3 = New PdfPCell(New Phrase(" ", font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 2
                    dataFrame1.AddCell(cell3)


                    dataFrame1.AddCell(cellEmpty)

                Next

                document.Add(dataFrame1)
                document.Add(New Paragraph(" "))

                If English = True Then
                    document.Add(New Paragraph("     Pavement structure", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Structure de la chaussée", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Estructura del pavimento", fontTitleSection))
                End If
                document.Add(New Paragraph(" "))

                ' Pavement structure table with ten columns: two outer padding columns of 0.9 and
                ' eight data columns totalling 16.2 of 18 units. The 2.9-unit third column, for
                ' example, gets about 89 of 553 points.
                Dim dataTable As New PdfPTable(10) 'Properties
                Dim column1Widths17() As Single = {0.9F, 1.0F, 2.9F, 2.1F, 2.1F, 2.1F, 2.1F, 2.4F, 1.5F, 0.9F}
                dataTable.WidthPercentage = 95
                dataTable.SetWidths(column1Widths17)

                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)

                    ' The rows come from frmResults.tablePavement rather than from frm, so each
                    ' MDI child adds another copy of the same pavement block.
                    dataTable.AddCell(cellEmpty)
                    cell = New PdfPCell(New Phrase(frmResults.tablePavement.Columns(0).HeaderText, fontbold))
                    cell.Border = 3
                    dataTable.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frmResults.tablePavement.Columns(1).HeaderText, fontbold))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 3
                    dataTable.AddCell(cell2)

                    ' Headers for grid columns 0, 1 and 7 are read from the grid, but columns 2 to
                    ' 6 get fixed text with units here, so renaming those grid columns does not
                    ' change the PDF. The vbCrLf splits each header onto two lines, name above
                    ' unit.
                    If English = True Then
                        cell3 = New PdfPCell(New Phrase("Depth" & vbCrLf & "(mm)", fontbold))
                    ElseIf French = True Then
                        cell3 = New PdfPCell(New Phrase("Profondeur" & vbCrLf & "(mm)", fontbold))
                    Else
                        cell3 = New PdfPCell(New Phrase("Profundidad" & vbCrLf & "(mm)", fontbold))
                    End If
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 3
                    dataTable.AddCell(cell3)

                    If English = True Then
                        cell4 = New PdfPCell(New Phrase("Thickness" & vbCrLf & "(mm)", fontbold))
                    ElseIf French = True Then
                        cell4 = New PdfPCell(New Phrase("Épaisseur" & vbCrLf & "(mm)", fontbold))
                    Else
                        cell4 = New PdfPCell(New Phrase("Espesor" & vbCrLf & "(mm)", fontbold))
                    End If
                    cell4.HorizontalAlignment = Element.ALIGN_LEFT
                    cell4.Border = 3
                    dataTable.AddCell(cell4)

                    If English = True Then
                        cell5 = New PdfPCell(New Phrase("Modulus" & vbCrLf & "(MPa)", fontbold))
                    ElseIf French = True Then
                        ' The French modulus label uses the same text as the English one.
                        cell5 = New PdfPCell(New Phrase("Modulus" & vbCrLf & "(MPa)", fontbold))
                    Else
                        cell5 = New PdfPCell(New Phrase("Módulo" & vbCrLf & "(MPa)", fontbold))
                    End If
                    cell5.HorizontalAlignment = Element.ALIGN_LEFT
                    cell5.Border = 3
                    dataTable.AddCell(cell5)


                    ' In the Symbol font the letter m is drawn as the Greek mu, so this header
                    ' prints as a single Greek character.
                    cell6 = New PdfPCell(New Phrase("m", fontSimbol))
                    cell6.HorizontalAlignment = Element.ALIGN_LEFT
                    cell6.Border = 3
                    dataTable.AddCell(cell6)

                    If English = True Then
                        cell7 = New PdfPCell(New Phrase("Critical strain" & vbCrLf & "(1E-6 mm/mm)", fontbold))
                    ElseIf French = True Then
                        cell7 = New PdfPCell(New Phrase("Déformation critique" & vbCrLf & "(1E-6 mm/mm)", fontbold))
                    Else
                        cell7 = New PdfPCell(New Phrase("Tensión crítica" & vbCrLf & "(1E-6 mm/mm)", fontbold))
                    End If
                    cell7.HorizontalAlignment = Element.ALIGN_LEFT
                    cell7.Border = 3
                    dataTable.AddCell(cell7)

                    ' cell7 now points to a new cell, so the strain header already added keeps its
                    ' text; this one fills the ninth column from the header of grid column 7.
                    cell7 = New PdfPCell(New Phrase(frmResults.tablePavement.Columns(7).HeaderText, fontbold))
                    cell7.HorizontalAlignment = Element.ALIGN_LEFT
                    cell7.Border = 3
                    dataTable.AddCell(cell7)

                    dataTable.AddCell(cellEmpty)

                    ' Each grid row produces ten PDF cells: a spacer, grid cells 0 to 7 in order,
                    ' then a spacer. The grid must have at least eight columns, or the loop throws
                    ' into the Catch.
                    For i As Integer = 0 To frmResults.tablePavement.Rows.Count - 1
                        dataTable.AddCell(cellEmpty)
                        cell = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(0).Value, font))
                        cell.HorizontalAlignment = Element.ALIGN_LEFT
                        cell.Border = 0
                        dataTable.AddCell(cell)
                        cell2 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(1).Value, font))
                        cell2.HorizontalAlignment = Element.ALIGN_LEFT
                        cell2.Border = 0
                        dataTable.AddCell(cell2)
                        cell3 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(2).Value, font))
                        cell3.HorizontalAlignment = Element.ALIGN_LEFT
                        cell3.Border = 0
                        dataTable.AddCell(cell3)
                        cell4 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(3).Value, font))
                        cell4.HorizontalAlignment = Element.ALIGN_LEFT
                        cell4.Border = 0
                        dataTable.AddCell(cell4)
                        cell5 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(4).Value, font))
                        cell5.HorizontalAlignment = Element.ALIGN_LEFT
                        cell5.Border = 0
                        dataTable.AddCell(cell5)
                        cell6 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(5).Value, font))
                        cell6.HorizontalAlignment = Element.ALIGN_LEFT
                        cell6.Border = 0
                        dataTable.AddCell(cell6)
                        cell7 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(6).Value, font))
                        cell7.HorizontalAlignment = Element.ALIGN_LEFT
                        cell7.Border = 0
                        dataTable.AddCell(cell7)
                        cell7 = New PdfPCell(New Phrase(frmResults.tablePavement.Rows(i).Cells(7).Value, font))
                        cell7.HorizontalAlignment = Element.ALIGN_LEFT
                        cell7.Border = 0
                        dataTable.AddCell(cell7)
                        dataTable.AddCell(cellEmpty)
                    Next i

                    ' A closing row of eight blank top-bordered cells between two spacers draws a
                    ' rule under the last pavement layer.
                    dataTable.AddCell(cellEmpty)
                    cell = New PdfPCell(New Phrase(" ", font))
                    cell.HorizontalAlignment = Element.ALIGN_LEFT
                    cell.Border = 1
                    dataTable.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(" ", font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 1
                    dataTable.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(" ", font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 1
                    dataTable.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(" ", font))
                    cell4.HorizontalAlignment = Element.ALIGN_LEFT
                    cell4.Border = 1
                    dataTable.AddCell(cell4)
                    cell5 = New PdfPCell(New Phrase(" ", font))
                    cell5.HorizontalAlignment = Element.ALIGN_LEFT
                    cell5.Border = 1
                    dataTable.AddCell(cell5)
                    cell6 = New PdfPCell(New Phrase(" ", font))
                    cell6.HorizontalAlignment = Element.ALIGN_LEFT
                    cell6.Border = 1
                    dataTable.AddCell(cell6)
                    cell7 = New PdfPCell(New Phrase(" ", font))
                    cell7.HorizontalAlignment = Element.ALIGN_LEFT
                    cell7.Border = 1
                    dataTable.AddCell(cell7)
                    cell7 = New PdfPCell(New Phrase(" ", font))
                    cell7.HorizontalAlignment = Element.ALIGN_LEFT
                    cell7.Border = 1
                    dataTable.AddCell(cell7)
                    dataTable.AddCell(cellEmpty)

                Next

                ' This table ends the first page's content; the NewPage call that follows starts
                ' the second page even if space remains.
                document.Add(dataTable)
                document.Add(New Paragraph(" "))

                'Add next page

                document.NewPage()

                ' The same logo object is added again with the same coordinates, so the second
                ' page's top-left corner matches the first.
                png.SpacingBefore = 20.0F
                png.SpacingAfter = 10.0F
                png.SetAbsolutePosition(40.0F, 702.0F)

                document.Add(png) 'add logo

                ' The second page repeats the title header with the same widths and texts, so each
                ' page carries its own identification.
                Dim table2 As New PdfPTable(3)
                Dim column2Widths1() As Single = {4.0F, 9.5F, 1.5F}
                table2.WidthPercentage = 95
                table2.SetWidths(column2Widths1)

                table2.AddCell(cellEmpty)
                If English = True Then
                    cell = New PdfPCell(New Phrase("Report on damage caused by non-standard vehicles on the pavement", fontTitle))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Rapport sur les dommages causés par des véhicules hors normes sur la chaussée", fontTitle))
                Else
                    cell = New PdfPCell(New Phrase("Informe de daños causados por vehículos no convencionales en el pavimento", fontTitle))
                End If
                cell.Border = 0
                table2.AddCell(cell)
                table2.AddCell(cellEmpty)

                table2.AddCell(cellEmpty)
                If English = True Then
                    cell = New PdfPCell(New Phrase("Generated with zalbeTor-JALVETRA analysis software", fontbold))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Généré avec le logiciel d'analyse zalbeTor-JALVETRA", fontbold))
                Else
                    cell = New PdfPCell(New Phrase("Generado con el software de análisis zalbeTor-JALVETRA", fontbold))
                End If
                cell.Border = 0
                table2.AddCell(cell)
                table2.AddCell(cellEmpty)

                table2.AddCell(cellEmpty)
                cell = New PdfPCell(New Phrase("Chaire zalbeTor, phase 2 - Université Valvovia", font))
                cell.Border = 0
                table2.AddCell(cell)
                table2.AddCell(cellEmpty)

                document.Add(table2) 'add header
                document.Add(New Paragraph(" "))

                ' Built exactly like the first-page general table, except that the report date is
                ' not refreshed.
                Dim datosH2 As New PdfPTable(4) 'Generales
                Dim column2Widths4() As Single = {1.5F, 6.3F, 2.3F, 2.0F}
                datosH2.WidthPercentage = 95
                datosH2.SetWidths(column2Widths4)

                datosH2.AddCell(cellEmpty)
                datosH2.AddCell(cellEmpty)
                datosH2.AddCell(cellEmpty)
                datosH2.AddCell(cellEmpty)

                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)
                    cell = New PdfPCell(New Phrase(frm.LabelNom.Text.ToString, fontbold))
                    cell.Border = 1
                    datosH2.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frm.txtNomProjet.Text.ToString, font))
                    cell2.FixedHeight = 10.0F
                    cell2.Border = 1
                    datosH2.AddCell(cell2)

                    If English = True Then
                        cell3 = New PdfPCell(New Phrase("Report date", fontbold))
                    ElseIf French = True Then
                        cell3 = New PdfPCell(New Phrase("Date du rapport", fontbold))
                    Else
                        cell3 = New PdfPCell(New Phrase("Fecha del reporte", fontbold))
                    End If
                    cell3.Border = 1
                    datosH2.AddCell(cell3)

                    ' Reuses the timestamp stored while building the first page rather than
                    ' reading the clock again.
                    cell4 = New PdfPCell(New Phrase(Info.date_Report, font))
                    cell4.Border = 1
                    datosH2.AddCell(cell4)

                    datosH2.AddCell(cellEmpty)
                    datosH2.AddCell(cellEmpty)

                    cell3 = New PdfPCell(New Phrase(frm.lblReportId.Text.ToString, fontbold))
                    cell3.Border = 0
                    datosH2.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(frm.txtReportId.Text.ToString, font))
                    cell4.Border = 0
                    datosH2.AddCell(cell4)

                    If English = True Then
                        cell = New PdfPCell(New Phrase("Prepared by", fontbold))
                    ElseIf French = True Then
                        cell = New PdfPCell(New Phrase("Préparé par", fontbold))
                    Else
                        cell = New PdfPCell(New Phrase("Preparado por", fontbold))
                    End If
                    cell.Border = 0
                    datosH2.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(Info.ProjResp, font))
                    cell2.Border = 0
                    datosH2.AddCell(cell2)

                    If English = True Then
                        cell3 = New PdfPCell(New Phrase("Professional license", fontbold))
                    ElseIf French = True Then
                        cell3 = New PdfPCell(New Phrase("Licence professionnelle", fontbold))
                    Else
                        cell3 = New PdfPCell(New Phrase("Licencia profesional", fontbold))
                    End If
                    cell3.Border = 0
                    datosH2.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(Info.License, font))
                    cell4.Border = 0
                    datosH2.AddCell(cell4)

                    If English = True Then
                        cell = New PdfPCell(New Phrase("Section location", fontbold))
                    ElseIf French = True Then
                        cell = New PdfPCell(New Phrase("Localisation de la section", fontbold))
                    Else
                        cell = New PdfPCell(New Phrase("Ubicación del tramo", fontbold))
                    End If
                    cell.Border = 2
                    datosH2.AddCell(cell)

                    Dim infoSection As String

                    infoSection = ""
                    If Info.Ville <> "" Then
                        infoSection = infoSection & " " & Info.Ville & "."
                    End If
                    If Info.Secteur <> "" Then
                        infoSection = infoSection & " " & Info.Secteur & "."
                    End If
                    If Info.NomRue <> "" Then
                        infoSection = infoSection & " " & Info.NomRue & "."
                    End If
                    If Info.DivisionTerr <> "" Then
                        infoSection = infoSection & " " & Info.DivisionTerr & "."
                    End If
                    If Info.Chainage <> "" Then
                        infoSection = infoSection & " " & Info.Chainage & "."
                    End If
                    If Info.Otro <> "" Then
                        infoSection = infoSection & " " & Info.Otro & "."
                    End If

                    cell2 = New PdfPCell(New Phrase(infoSection, font))
                    cell2.Border = 2
                    datosH2.AddCell(cell2)

                    cell3 = New PdfPCell(New Phrase(" ", font))
                    cell3.Border = 2
                    datosH2.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(" ", font))
                    cell4.Border = 2
                    datosH2.AddCell(cell4)

                    datosH2.AddCell(cellEmpty)
                    datosH2.AddCell(cellEmpty)
                    datosH2.AddCell(cellEmpty)
                    datosH2.AddCell(cellEmpty)
                Next

                document.Add(datosH2)
                document.Add(New Paragraph(" "))

                If English = True Then
                    document.Add(New Paragraph("     Equivalent damage to the pavement", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Des dommages équivalents à la chaussée", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Daño equivalente en el pavimento", fontTitleSection))
                End If
                document.Add(New Paragraph(" "))

                ' Damage table with six columns of relative widths 1 : 4 : 2 : 2 : 2 : 1, total
                ' 12; the first data column takes a third of the width, about 184 of 553 points.
                Dim dataTable1 As New PdfPTable(6) 'Properties
                Dim column2Widths17() As Single = {1, 4.0F, 2, 2, 2, 1}
                dataTable1.WidthPercentage = 95
                dataTable1.SetWidths(column2Widths17)

                For Each f As Form In MdiChildren
                    Dim frm As frmMain
                    frm = CType(f, frmMain)

                    dataTable1.AddCell(cellEmpty)
                    ' Headers and rows come from frmResults.DataGridView1, columns 0 to 3; like
                    ' the pavement table, the block does not depend on frm and repeats once per
                    ' MDI child.
                    cell = New PdfPCell(New Phrase(frmResults.DataGridView1.Columns(0).HeaderText, fontbold))
                    cell.Border = 3
                    dataTable1.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(frmResults.DataGridView1.Columns(1).HeaderText, fontbold))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 3
                    dataTable1.AddCell(cell2)

                    cell3 = New PdfPCell(New Phrase(frmResults.DataGridView1.Columns(2).HeaderText, fontbold))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 3
                    dataTable1.AddCell(cell3)

                    cell4 = New PdfPCell(New Phrase(frmResults.DataGridView1.Columns(3).HeaderText, fontbold))
                    cell4.HorizontalAlignment = Element.ALIGN_LEFT
                    cell4.Border = 3
                    dataTable1.AddCell(cell4)

                    dataTable1.AddCell(cellEmpty)

                    ' Each grid row becomes six cells, a spacer, four values and a spacer; a grid
                    ' with fewer than four columns throws into the Catch.
                    For i As Integer = 0 To frmResults.DataGridView1.Rows.Count - 1
                        dataTable1.AddCell(cellEmpty)
                        cell = New PdfPCell(New Phrase(frmResults.DataGridView1.Rows(i).Cells(0).Value, font))
                        cell.HorizontalAlignment = Element.ALIGN_LEFT
                        cell.Border = 0
                        dataTable1.AddCell(cell)
                        cell2 = New PdfPCell(New Phrase(frmResults.DataGridView1.Rows(i).Cells(1).Value, font))
                        cell2.HorizontalAlignment = Element.ALIGN_LEFT
                        cell2.Border = 0
                        dataTable1.AddCell(cell2)
                        cell3 = New PdfPCell(New Phrase(frmResults.DataGridView1.Rows(i).Cells(2).Value, font))
                        cell3.HorizontalAlignment = Element.ALIGN_LEFT
                        cell3.Border = 0
                        dataTable1.AddCell(cell3)
                        cell4 = New PdfPCell(New Phrase(frmResults.DataGridView1.Rows(i).Cells(3).Value, font))
                        cell4.HorizontalAlignment = Element.ALIGN_LEFT
                        cell4.Border = 0
                        dataTable1.AddCell(cell4)
                        dataTable1.AddCell(cellEmpty)
                    Next i

                    ' A row of four blank top-bordered cells rules off the end of the damage
                    ' table.
                    dataTable1.AddCell(cellEmpty)
                    cell = New PdfPCell(New Phrase(" ", font))
                    cell.HorizontalAlignment = Element.ALIGN_LEFT
                    cell.Border = 1
                    dataTable1.AddCell(cell)
                    cell2 = New PdfPCell(New Phrase(" ", font))
                    cell2.HorizontalAlignment = Element.ALIGN_LEFT
                    cell2.Border = 1
                    dataTable1.AddCell(cell2)
                    cell3 = New PdfPCell(New Phrase(" ", font))
                    cell3.HorizontalAlignment = Element.ALIGN_LEFT
                    cell3.Border = 1
                    dataTable1.AddCell(cell3)
                    cell4 = New PdfPCell(New Phrase(" ", font))
                    cell4.HorizontalAlignment = Element.ALIGN_LEFT
                    cell4.Border = 1
                    dataTable1.AddCell(cell4)
                    dataTable1.AddCell(cellEmpty)
                Next

                document.Add(dataTable1)
                ' The permanent deformation title is printed whatever the model flags below say;
                ' only the plot under it is conditional.
                If English = True Then
                    document.Add(New Paragraph("     Permanent deformation in the transverse direction", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Déformation permanente dans le sens transversal", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Deformación permanente en la dirección transversal", fontTitleSection))
                End If
                document.Add(New Paragraph(" "))

                ' Temporary folder that receives the exported plot image.
                Dim tempFolder As String = My.Computer.FileSystem.SpecialDirectories.Temp

                ' Relative widths 2 : 7 : 2 put the plot in a middle column about 352 of 553
                ' points wide.
                Dim column1Widths26() As Single = {2.0F, 7.0F, 2.0F}
                ' The plot block is added only when at least one of the two permanent-deformation
                ' model flags is set; with both False, the indicators section follows the title
                ' directly.
                If PerformanceModel_Granular_PermDef = True Or PerformanceModel_Soil_PermDef = True Then
                    Dim dataTable10 As New PdfPTable(3) 'Body
                    dataTable10.WidthPercentage = 95
                    dataTable10.SetWidths(column1Widths26)

                    dataTable10.AddCell(cellEmpty)
                    If English = True Then
                        cell = New PdfPCell(New Phrase("Probable transverse deformation (Pérez-Bilodeau-Doré Model)", fontbold))
                    ElseIf French = True Then
                        cell = New PdfPCell(New Phrase("Déformation transversale probable (modèle Pérez-Bilodeau-Doré)", fontbold))
                    Else
                        cell = New PdfPCell(New Phrase("Deformación transversal probable (modelo Pérez-Bilodeau-Doré)", fontbold))
                    End If
                    cell.Border = 0
                    dataTable10.AddCell(cell)
                    dataTable10.AddCell(cellEmpty)
                    dataTable10.AddCell(cellEmpty)

                    ' OxyPlot's PngExporter renders the chart model of
                    ' frmResults.PlotDeformTransv_Total to Pic.png in the temporary folder,
                    ' replacing any earlier file. The PDF then loads that file by path.
                    ExporterExtensions.ExportToFile(New PngExporter(), frmResults.PlotDeformTransv_Total.Model, IO.Path.Combine(tempFolder, "Pic.png"))

                    Dim Caratula As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(IO.Path.Combine(tempFolder, "Pic.png"))
                    ' Passing True makes the cell scale the image to its width, so the plot is
                    ' sized to the middle column rather than kept at its pixel size.
                    Dim pc As New iTextSharp.text.pdf.PdfPCell(Caratula, True)

                    ' This table receives six cells, two rows of three: a spacer, the title and a
                    ' spacer, then a spacer, the plot and a spacer.
                    pc.Colspan = 1
                    pc.Border = 0
                    dataTable10.AddCell(pc)
                    dataTable10.AddCell(cellEmpty)

                    document.Add(dataTable10)
                    document.Add(New Paragraph(" "))
                End If

                If English = True Then
                    document.Add(New Paragraph("     Deformation-based indicators", fontTitleSection))
                ElseIf French = True Then
                    document.Add(New Paragraph("     Indicateurs basés sur la déformation", fontTitleSection))
                Else
                    document.Add(New Paragraph("     Indicadores basados en la deformación", fontTitleSection))
                End If

                document.Add(New Paragraph(" "))

                ' The indicator table is narrower, at 90 percent, with widths 1 : 5 : 1 : 1, so
                ' each label gets five eighths of the width and its value one eighth.
                Dim dataTable11 As New PdfPTable(4) 'Body
                Dim column1Widths07() As Single = {1, 5.0F, 1, 1}
                dataTable11.WidthPercentage = 90
                dataTable11.SetWidths(column1Widths07)

                dataTable11.AddCell(cellEmpty)
                If English = True Then
                    cell = New PdfPCell(New Phrase("Deformation ratio between the JALVETRA vehicle and the reference truck", fontbold))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Ratio de déformation entre le véhicule JALVETRA et le camion de référence", fontbold))
                Else
                    cell = New PdfPCell(New Phrase("Relación de deformación entre el vehículo JALVETRA y el camión de referencia", fontbold))
                End If
                cell.HorizontalAlignment = Element.ALIGN_LEFT
                cell.Border = 1
                dataTable11.AddCell(cell)
                ' Format with 0.00 rounds to two decimals, so a ratio of 1.234 prints as 1.23 and
                ' 0.5 as 0.50.
                cell2 = New PdfPCell(New Phrase(Format(defJALVETRA_defREF, "0.00"), font))
                cell2.HorizontalAlignment = Element.ALIGN_LEFT
                cell2.Border = 1
                dataTable11.AddCell(cell2)
                dataTable11.AddCell(cellEmpty)
                ' This spacer opens the second row, shifting the next label into the second column
                ' like the first.
                dataTable11.AddCell(cellEmpty)

                If English = True Then
                    cell = New PdfPCell(New Phrase("Ratio between internal and external deformation in JALVETRA vehicle", fontbold))
                ElseIf French = True Then
                    cell = New PdfPCell(New Phrase("Ratio entre la déformation interne et externe dans le véhicule JALVETRA", fontbold))
                Else
                    cell = New PdfPCell(New Phrase("Relación entre la deformación interna y externa en el vehículo JALVETRA", fontbold))
                End If
                cell.HorizontalAlignment = Element.ALIGN_LEFT
                cell.Border = 0
                dataTable11.AddCell(cell)
                ' This ratio uses three decimals, so 0.8765 prints as 0.877.
                cell2 = New PdfPCell(New Phrase(Format(defExt_defInt, "0.000"), font))
                cell2.HorizontalAlignment = Element.ALIGN_LEFT
                cell2.Border = 0
                dataTable11.AddCell(cell2)
                dataTable11.AddCell(cellEmpty)
                dataTable11.AddCell(cellEmpty)

                ' The last row, a spacer, two blank top-bordered cells and a spacer, draws a rule
                ' below the second indicator and brings the table to twelve cells, three full rows
                ' of four.
                cell = New PdfPCell(New Phrase(" ", font))
                cell.HorizontalAlignment = Element.ALIGN_LEFT
                cell.Border = 1
                dataTable11.AddCell(cell)
                cell2 = New PdfPCell(New Phrase(" ", font))
                cell2.HorizontalAlignment = Element.ALIGN_LEFT
                cell2.Border = 1
                dataTable11.AddCell(cell2)
                dataTable11.AddCell(cellEmpty)

                document.Add(dataTable11)

                ' Close writes the remaining content and the PDF trailer, and in iTextSharp it
                ' also closes the writer's output stream by default. The file is therefore
                ' complete before it is offered for opening.
                document.Close()

                Dim im_text As String
                Dim im_caption As String

                ' Only French has its own confirmation text; English and Spanish users both see
                ' the English message.
                If French = True Then
                    im_text = "Le rapport a été créé avec succès." & vbCrLf & "Voulez-vous l'ouvrir ?"
                    im_caption = "Rapport de conception et d'analyse"
                Else
                    im_text = "The report was successfully created." & vbCrLf & "Would you like to open it?"
                    im_caption = "Design and Analysis Report"
                End If

                Dim erspta As Integer
                erspta = MessageBox.Show(im_text, im_caption,
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Process.Start with a file path opens it in whatever program the system
                ' associates with PDF files.
                If erspta = DialogResult.Yes Then
                    Process.Start(im_Document)
                Else
                    'Do nothing 
                End If

            Catch ex As Exception

                ' Releases the file handle after a failure so the chosen file is not left locked;
                ' whatever was already written stays on disk.
                If pdfStream IsNot Nothing Then
                    pdfStream.Close()
                End If

                ' The error text is localized three ways, unlike the success message, and the
                ' exception details are not shown.
                If English = True Then
                    MsgBox("An unexpected error has occurred." & vbCrLf & "Cannot generate PDF file", MsgBoxStyle.Critical)
                ElseIf French = True Then
                    MsgBox("Une erreur inattendue s'est produite." & vbCrLf & "Impossible de générer un fichier PDF", MsgBoxStyle.Critical)
                Else
                    MsgBox("Se ha producido un error inesperado." & vbCrLf & "No se puede generar un archivo PDF", MsgBoxStyle.Critical)
                End If

            End Try

        End If

        ' Runs after the If block on cancel, on success and after a handled failure, so the wait
        ' cursor set earlier is always replaced.
        Me.Cursor = Cursors.Default

    End Sub

#End Region

End Class
