' Converts text, either whole files or a single line, by passing each line through Scramble to
' encode or Unscramble to decode. Both file handlers follow the same sequence: choose an input in
' OpenFileDialog1, choose an output in SaveFileDialog1, stream line by line through file numbers 5
' and 6, then close the form. Cancelling either dialog leaves FileName empty and exits before any
' file is opened. The line buttons convert txtLineIn into txtLineOut without touching files.
Option Strict Off
Option Explicit On
Public Class frmEncodeDecodeDataFile
	Inherits System.Windows.Forms.Form
	
    Private Sub btnEncodeDataFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncodeDataFile.Click
        On Error GoTo ErrorHandler

        Dim strFileNameIn As String, strFileNameOut As String
        Dim strLine As String, strLineOut As String

        ' Each filter entry is a label followed by a pattern, so ".velnolia" files are offered
        ' first and all files second.
        OpenFileDialog1.Filter = "*.velnolia|*.velnolia|*.*|*.*"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then Exit Sub

        SaveFileDialog1.Title = "Encode As"
        SaveFileDialog1.Filter = "*.velnolia|*.velnolia|*.*|*.*"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName = "" Then Exit Sub

        strFileNameIn = OpenFileDialog1.FileName
        strFileNameOut = SaveFileDialog1.FileName

        strLine = ""
        ' Both file handlers use the same fixed numbers 5 and 6, and the error handler closes them
        ' by number.
        FileOpen(5, strFileNameIn, OpenMode.Input)
        FileOpen(6, strFileNameOut, OpenMode.Output)
        ' The body runs before EOF is tested, so an empty input file makes LineInput raise error
        ' 62 on the first pass. Each converted line is written with PrintLine, giving one output
        ' line per input line.
        Do
            strLine = LineInput(5)
            strLineOut = Scramble(strLine)
            PrintLine(6, strLineOut)
        Loop Until EOF(5)

        FileClose(5)
        FileClose(6)

        MsgBox("File Converted", , "Convert Complete")
        Me.Close()
        Exit Sub

ErrorHandler:
        ' 53 is the runtime's file-not-found error, raised by FileOpen in Input mode. 62 is input
        ' past end of file. In the other cases, closing both numbers releases whichever file was
        ' opened before the failure.
        Select Case Err.Number
            Case 53
                MsgBox("You must first generate a configuration file")
            Case 62
                FileClose(5)
                FileClose(6)
                MsgBox("No Additional Data Found")
            Case Else
                FileClose(5)
                FileClose(6)
                ErrorTrap(Err.Number)
        End Select
        Exit Sub
    End Sub

    Private Sub btnDecodeDataFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecodeDataFile.Click
        On Error GoTo ErrorHandler

        Dim strFileNameIn As String, strFileNameOut As String
        Dim strLine As String, strLineOut As String

        OpenFileDialog1.Title = "Select File To Decode"
        OpenFileDialog1.Filter = "*.velnolia|*.velnolia|*.*|*.*"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then Exit Sub

        SaveFileDialog1.Filter = "*.velnolia|*.velnolia|*.*|*.*"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName = "" Then Exit Sub

        strFileNameIn = OpenFileDialog1.FileName
        strFileNameOut = SaveFileDialog1.FileName

        strLine = ""
        FileOpen(5, strFileNameIn, OpenMode.Input)
        FileOpen(6, strFileNameOut, OpenMode.Output)
        Do
            strLine = LineInput(5)
            ' Same loop as encoding, with Unscramble applied to each line instead of Scramble.
            strLineOut = Unscramble(strLine)
            PrintLine(6, strLineOut)
        Loop Until EOF(5)

        FileClose(5)
        FileClose(6)

        MsgBox("File Converted", , "Convert Complete")
        Me.Close()
        Exit Sub

ErrorHandler:
        Select Case Err.Number
            Case 53
                MsgBox("You must first generate a configuration file")
            Case 62
                FileClose(5)
                FileClose(6)
                MsgBox("No Additional Data Found")
            Case Else
                FileClose(5)
                FileClose(6)
                ErrorTrap(Err.Number)
        End Select

        Exit Sub
    End Sub

    Private Sub btnEncodeDataLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncodeDataLine.Click
        ' Converts the text box contents as a single line, with no file access and no error
        ' handler.
        txtLineOut.Text = Scramble(txtLineIn.Text)
    End Sub

    Private Sub btnDecodeDataLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecodeDataLine.Click
        txtLineOut.Text = Unscramble(txtLineIn.Text)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
