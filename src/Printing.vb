Imports Electronics_Assistant.Assistant
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.IO

Module Printing


    ''' <summary>
    ''' Shared by the print worker and SetPrintOptions; each replaces it with a new PrintDocument.
    ''' </summary>
    Private WithEvents prtPrintDoc As PrintDocument
    Private WithEvents PrintThread As BackgroundWorker = New BackgroundWorker

    ''' <summary>
    ''' Starts a report by writing heading lines to the temp file on file number 1; callers add
    ''' lines and then call Print_Finalise, which closes it. Returns False with no file open if a
    ''' print is running, the user declines or the file cannot be created.
    ''' </summary>
    Public Function Print_Header(FormName As String, Optional ByVal Preview As Boolean = False) As Boolean

        Dim Tmp As String

        'Check if a report is already printing and if so warn user
        If PrintThread.IsBusy Then
            MsgBox("Another report is still printing. Please wait for it to finish and try again", vbInformation, "Print Report")
            Return False
        End If

        'Deal with confirmation first
        If Not Preview And CurrentUser.GetSetting("Options", "ConfirmPrint", True) Then
            ' Confirmation is asked only for real printing; previews skip it.
            If MsgBox("Are you sure you want to print?", vbYesNo + vbQuestion, "Print Report") = vbNo Then
                Return False
            End If
        End If

        'Open a file in the windows temp folder to store the report tempoararily
        Try
            ' File number 1 is fixed, so only one report can be built at a time; Output mode
            ' overwrites any earlier EAPrint.tmp.
            FileSystem.FileOpen(1, Environment.GetEnvironmentVariable("TEMP") & "\EAPrint.tmp", OpenMode.Output)
        Catch ex As Exception
            MsgBox("Unable to write temporary file", vbCritical, "Printing Error")
            Return False
        End Try

        ' This first line becomes the centred title in prtPrintDoc_PrintPage; every later line
        ' uses the body font.
        FileSystem.PrintLine(1, "Electronics Assistant V" & CurrentVersion & " Calculation Report")
        FileSystem.PrintLine(1)
        FileSystem.PrintLine(1)
        ' TAB(15) puts each value in column 15 so labels and values line up in the fixed-width
        ' body font.
        FileSystem.PrintLine(1, "Calculator:", FileSystem.TAB(15), FormName)
        FileSystem.PrintLine(1, "Print Time:", FileSystem.TAB(15), Format(Now, "Long Time"))
        FileSystem.PrintLine(1, "Print Date:", FileSystem.TAB(15), Format(Now, "Short Date"))
        FileSystem.PrintLine(1)

        Return True

    End Function


    Public Sub Print_Finalise(Optional ByVal Preview As Boolean = False)

        'Close the temporary print file
        FileSystem.FileClose(1)

        'Do printing on seperate thread - DO NOT COPY TO CIRCUIT DESIGN SYNTHESIS PROGRAM
        'change button bar image to indicate printer working on command
        fclsAssistant.tslblSelectCalc.Text = " Printing report to " & CurrentUser.GetSetting("Options", "PrinterName", "") & " ..."
        fclsAssistant.tslblSelectCalc.Image = My.Resources.PrintIcon

        'Print on a seperate thread so the GUI is not frozen while printing is done
        PrintThread = New BackgroundWorker
        ' Assigning the WithEvents field re-attaches DoWork and RunWorkerCompleted to the new
        ' worker; Preview travels as the worker argument.
        PrintThread.RunWorkerAsync(Preview)

    End Sub

    Private Sub Print_Finalise_Thread(sender As Object, e As DoWorkEventArgs) Handles PrintThread.DoWork

        'Prepare and submit printing job using standard generic methods to actual print stuff
        prtPrintDoc = New PrintDocument
        ' An empty or unknown printer name makes IsValid false and leads to the prompt below.
        prtPrintDoc.PrinterSettings.PrinterName = CurrentUser.GetSetting("Options", "PrinterName", "")

        If Not prtPrintDoc.PrinterSettings.IsValid Then
            If MsgBox("No printer selected - please select a printer to continue", vbCritical + vbOKCancel + vbQuestion, "Print Report") = vbCancel Then
                GoTo Finished
            Else
                If Not SetPrintOptions() Then
                    MsgBox("No printer selected - printing cancelled", vbCritical, "Print Report")
                    GoTo Finished
                End If
            End If
        End If

        ' StandardPrintController prints without the progress dialog the default controller shows.
        prtPrintDoc.PrintController = New StandardPrintController
        prtPrintDoc.DocumentName = "Electronics Assistant Report"

        Try
            ' e.Argument is the Preview flag passed from Print_Finalise.
            If e.Argument = True Then
                'Preview dialogue
                Dim Preview As PrintPreviewDialog = New PrintPreviewDialog
                Preview.UseAntiAlias = True
                Preview.Width = 800
                Preview.Height = 600
                Preview.ShowIcon = False
                Preview.Document = prtPrintDoc
                ' Preview renders pages through prtPrintDoc_PrintPage, which rereads the temp
                ' file, so the file must still exist here.
                Preview.ShowDialog()
                Preview.Dispose()
            Else
                prtPrintDoc.Print()
            End If
        Catch ex As Exception
            MsgBox("Unable to print, check selected printer is available", vbExclamation, "Printing Error")
            GoTo Finished
        End Try

Finished:
        prtPrintDoc.Dispose()

        'Delete the print file name from the temp directory
        Dim tmp As String = Environment.GetEnvironmentVariable("TEMP") & "\EAPrint.tmp"
        ' Deleted only after printing or preview finishes, because every page render reads it.
        If File.Exists(tmp) Then File.Delete(tmp)

    End Sub

    ''' <summary>
    ''' Runs after DoWork ends, including the early exits, and restores the status text set in
    ''' Print_Finalise.
    ''' </summary>
    Private Sub Printing_Finished(sender As Object, e As RunWorkerCompletedEventArgs) Handles PrintThread.RunWorkerCompleted

        'Revert printing status back to normal
        fclsAssistant.tslblSelectCalc.Text = "Use the menus to select the required calculator"
        fclsAssistant.tslblSelectCalc.Image = Nothing

    End Sub

    ''' <summary>
    ''' HasMorePages is never set, so the report is always drawn as a single page.
    ''' </summary>
    Private Sub prtPrintDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prtPrintDoc.PrintPage

        Dim Fnt As Font
        Dim tmpPrn As StreamReader
        Dim tmpLine As String
        Dim yPos As Single = 0
        Dim xPos As Single = 0
        Dim rSize As SizeF

        Dim LeftMargin As Integer = e.MarginBounds.Left
        Dim RightMargin As Integer = e.MarginBounds.Right
        Dim TopMargin As Integer = e.MarginBounds.Top

        Dim FilePath As String = Environment.GetEnvironmentVariable("TEMP") & "\EAPrint.tmp"

        'Open/Read the data file
        tmpPrn = New StreamReader(FilePath)

        'Print the report header    
        Fnt = New Font("Arial", 14, FontStyle.Bold Or FontStyle.Underline)
        tmpLine = tmpPrn.ReadLine

        rSize = e.Graphics.MeasureString(tmpLine, Fnt)
        ' Centres the title between the margins: with margins 100 and 750 and a title 250 wide,
        ' xPos = (750 + 100 - 250) / 2 = 300.
        xPos = (RightMargin + LeftMargin - rSize.Width) / 2

        yPos = TopMargin + Fnt.GetHeight(e.Graphics)
        e.Graphics.DrawString(tmpLine, Fnt, Brushes.Black, xPos, yPos, New StringFormat)

        Fnt.Dispose()
        Fnt = New Font("Lucida Console", 11, FontStyle.Regular)

        Do

            ' Each line advances by the font height plus 5 units; the first advance also spaces
            ' the body below the title.
            yPos = yPos + Fnt.GetHeight(e.Graphics) + 5
            tmpLine = tmpPrn.ReadLine()
            If tmpLine Is Nothing Then Exit Do
            e.Graphics.DrawString(tmpLine, Fnt, Brushes.Black, LeftMargin, yPos, New StringFormat)

        Loop

        tmpPrn.Close()
        Fnt.Dispose()

    End Sub

    Public Function SetPrintOptions() As Boolean

        Dim pd As PrintDialog = New PrintDialog
        prtPrintDoc = New PrintDocument

        Try

            pd.UseEXDialog = True
            'Direct pd at our print document
            pd.Document = prtPrintDoc

            'Turn off printing to file
            pd.AllowPrintToFile = False

            prtPrintDoc.PrinterSettings.PrinterName = CurrentUser.GetSetting("Options", "PrinterName", "")

            'Display the dialog
            If pd.ShowDialog = Windows.Forms.DialogResult.Cancel Then Return False 'Cancel if required!

            'Save our printer name in the settings in case it's been changed
            CurrentUser.SaveSetting("Options", "PrinterName", prtPrintDoc.PrinterSettings.PrinterName)


        Finally

            pd.Dispose()
            prtPrintDoc.Dispose()

        End Try

        Return True

    End Function


End Module
