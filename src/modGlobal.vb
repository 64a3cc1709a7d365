Imports System.Drawing.Printing
Imports System.IO


Partial Module modGlobal

    ''' <summary>
    ''' Both thresholds have no As clause, so each Const takes Double from its literal.
    ''' </summary>
    Public Const gSkewThreshhold = 0.99745   '0.99784, was 0.0045, This must be closer to 1 because of descritization by the pictureboxes
    Public Const gSlopeThreshhold = 0.015

    'radians to degree conversion
    Public Const PI As Double = 3.14159265358979
    Public Const Declination As Double = -7.43333  '7.43333W, this must be called for correct compass orientation
    Public Const ADeg As Double = 2 '+-2 degrees for Snap to horizontal or vertical

    'Dims
    Public gFirstTime As Boolean = True
    Public gActiveDoc As ACTopModel.ACTopModel
    Public gDocDirty As Boolean
    Public gPickStepsOn As Boolean
    Public gDbIsReadOnly As Boolean        '26OCt2011, Rev2257
    Public gDocSavedDisplayShowPropsArray As List(Of Boolean) '1Nov2010
    Public gEMailAddress As String 'Set this in Registry

    '1Jan2011, gValue2 is the Starup Option Dialog, if a SessionLog file does not exist yet
    Public gValue2 As Boolean  '31Oct2011, Used to display Startup Option Dialog, Rev2255
    Public gPickerDField As String 'The DateTimePicker field chosen

    '27Sept2011, moved these declarations from frmMain.vb because they are also used in modGeneralRBBook.vb
    Public gBookType As String = "Checking Account"
    Public gBookName As String = ""  '08Oct2009,
    Public gIsUntitled As Boolean = True  '0Oct2009, this value prevets a screen object from being changed unless a new notebook is open

    Public gBackupDir As String  '09Oct2011, used for all backups by both File>Backup, and when modifying the Database schema
    Public gCloseNotebook As Boolean  '16Jan2011, Added this flag to prevent a reset after closing
    Public gCloseApp As Boolean

    Public gObjectOpacity As Integer = 255  '28Oct2010, holds the current transparency value for objects

    '28Oct2010, This enum is used to select the object to be added to the frmMain paintbox
    Public Enum AcctNetObject
        ''' <summary>
        ''' _Paper takes 0, so the trailing numbers equal each member's value; inserting a member
        ''' shifts every later value.
        ''' </summary>
        _Paper                  'Paper used in setting Margins, sized according to current Paper Size selected
        _DebitBox               '1
        _CreditBox              '2
        _MarginRectLeft         '3
        _MarginRectRight        '4
        _Text                   '5
        _Shapes                 '6
        _JournalReport          '7
        _FundsDebitFlow         '8
        _FundsCreditFlow        '9
        _TransferFlow           '10
        _JournalLink            '11
        _JournalEntries         '12
        _Balances               '13
        _Subtotals              '14
    End Enum

    ''' <summary>
    ''' A module field with no As clause is typed Object, so this holds a boxed Integer 20.
    ''' </summary>
    Public gMinArrowProductLen = 20

    'Miscellaneous flags
    Public Busy As Boolean = False

    Public Enum CharsToRemove As Integer
        Chars
        EndWords
        NonAlphabetic
        NonAlphabeticSpace
        NonAlphaNumeric
        NonAlphaNumericSpace
        NonAlphaNumericNonFS  '1JUL2011
    End Enum

    'The follwoing function will either upcase or downcase a string
    '09NOV2010, Added for the Font management
    Public Function UpDownCase(ByVal s As String, ByVal t As Boolean) As String
        Dim result As String

        ' True gives lower case and False gives upper case; a Nothing s throws on either call.
        Select Case t
            Case Is = True
                result = s.ToLower
            Case Is = False
                result = s.ToUpper
        End Select
        Return result
    End Function

    'The follwoing function will remove all characters, except non-alpha (A-Z & a-z) chars from a string
    'The p parameter is set to indicate which characters to remove.
    '   .Chars remove all non-alpha characters except spaces, which separate words
    '   .EndWords removes the last full and partial word
    '   .NonAlphaNumeric remove only non-letter and number characters
    '   .NonAlphaNumericNonFS remove only non-letter, number and non-FileSeparator characters
    Public Function RemoveNonAlphabeticChars(ByVal s As String, ByVal p As CharsToRemove) As String
        ' Apart from EndWords, this removes from s the characters that the chosen mode's
        ' regular-expression pattern matches.
        Select Case p
            Case Is = CharsToRemove.EndWords

                'Remove the punctuation
                s = s.TrimEnd(" .;\".ToCharArray())

                'Next reduce to the last space, word
                s = s.Remove(s.LastIndexOf(" "))  'Remove the last word
                Return s
            Case Else
                Dim removeList As String = ""
                Select Case p
                    ' Chars yields an empty pattern, which removes nothing.
                    Case Is = CharsToRemove.Chars
                        removeList = ""
                    Case Is = CharsToRemove.NonAlphabetic
                        removeList = "[^a-zA-Z ]"
                    ' The space inside the class keeps spaces, and digits survive as well.
                    Case Is = CharsToRemove.NonAlphaNumericSpace
                        removeList = "[^a-zA-Z0-9 ]"
                    Case Is = CharsToRemove.NonAlphaNumeric
                        ' [\W+] matches any non-word character or a plus sign; word characters
                        ' include digits and the underscore, so both survive.
                        removeList = "[\W+]"
                    Case Is = CharsToRemove.NonAlphaNumericNonFS  '1Jul2011 Filename Characters
                        ' With no space in the class, spaces are matched too, unlike
                        ' NonAlphaNumericSpace.
                        removeList = "[^a-zA-Z0-9]"
                    ' NonAlphabeticSpace has no case of its own and lands here, getting the same
                    ' pattern as NonAlphabetic.
                    Case Else
                        'Only alphabetic  chars are left
                        removeList = "[^a-zA-Z ]"
                End Select
                Return System.Text.RegularExpressions.Regex.Replace(s, removeList, "")
        End Select


    End Function

    '13NOV2012, Modified to allow default replacement of the source word with
    '   a number of spaces equal to the length of this source word
    Public Function ReplaceWordInString(ByVal SourceStr As String, ByVal ReplacementStr As String, ByVal BlanksNum As Boolean) As String
        'This function replaces a whole word in a string with a replacement word (not part of a word.
        '   Word matching starts a Char 0 of the SourceStr, and the ReplacementStr will be placed here.
        '   1. Word ends before white spaces char if last char is greater than the length of the word
        '   2. Word length is less than the source, and there is an non-space char at the following position
        '       after the source, the word is skipped over starting from the start position.

        'Lenght of SourceWord
        Dim srceLen As Integer = SourceStr.Length

        'Set the word split chars array
        Dim splitChars() = {Chr(32)} 'White space

        'Create an array from the string
        Dim ChrArrayS() As Char = SourceStr.ToCharArray
        Dim ChrArrayR() As Char = ReplacementStr.ToCharArray

    End Function

    '18Jan2011
    '6JUN2012, Modified returned filename Case to agree with file on disk
    'This function attempts to retrieve the selected file name from the full path
    'of the composite Notebook or Tree View Node string.
    'It returns a string as output.
    'NOTE: this function works for strings and Nodes due to function overloading
    Public Function ParseFileNameFromString(ByVal Fstr As String) As String

        Dim TempFilename As String
        Dim sepChar As Char = Path.DirectorySeparatorChar

        ' A trailing separator marks a directory path, which gives an empty string.
        If Fstr.EndsWith(sepChar) Then
            Return "" 'This is a directory path string, not a file path string, so return nothing
        Else
            'This is a file path string, so parse it
            'First get the Filename, removing the formatted directory string from the front end
            Dim Startpos As Integer = InStr(Fstr, sepChar)
            ' InStr is 1-based, so Mid keeps everything after the first separator:
            ' "Books\2011\cash.tab" becomes "2011\cash.tab". With no separator InStr gives 0 and
            ' the whole string is kept.
            TempFilename = Mid(Fstr, Startpos + 1, Fstr.Length)
        End If

        '6JUN2012, Get the actual filename and return it

        Dim pathstr As String = Path.GetFullPath(TempFilename)
        Dim fs = New IO.FileInfo(TempFilename)

        ' GetName keeps only the last path component, so the example above returns "cash.tab".
        Return My.Computer.FileSystem.GetName(TempFilename)
    End Function

    '18Jan2011
    'This function attempts to retrieve the selected file name from the full path
    'of the composite Notebook or Tree View Node string.
    'It returns a string as output.
    'NOTE: this function works for strings and Nodes due to function overloading
    Public Function ParseDirStringFromString(ByVal Fstr As String) As String

        ' Everything from the last separator on is dropped: "C:\Books\cash.tab" becomes
        ' "C:\Books". Without a separator LastIndexOf gives -1 and Remove throws.
        Dim sepChar As Char = Path.DirectorySeparatorChar

        'First strip the Filename, and return only the directory string

        Return Fstr.Remove(Fstr.LastIndexOf(sepChar))

    End Function

    'Harvest the value in the passed ComboBox
    Function GetCBValue(ThisCB As ComboBox) As String

        ' Text is the edit portion, which can differ from the selected item when the box is
        ' editable.
        Return ThisCB.Text

    End Function

    ''' <summary>
    ''' Replaces item 0 with fname and leaves the other items in place; an empty list throws on
    ''' RemoveAt(0).
    ''' </summary>
    Public Sub PopListBoxHead(ByVal ThisLB As ListBox, ByVal fname As String)
        'Remove the head value
        ThisLB.Items.RemoveAt(0)

        'Readd it
        ThisLB.Items.Insert(0, fname)

    End Sub

    'The following function creates a report image for use in the report Display and Preview forms
    '1FEB2010, Dim all the method scope variables
    Public Function ReportRBBook(ByVal rptW As Integer, ByVal rptHt As Integer, ByVal title As String) As Image

        ' DirectionVertical makes the title run down the page instead of across it.
        Dim strFormat As New StringFormat(StringFormatFlags.DirectionVertical)

        '6OCt2010, Create the font used om the report, comes from the Font form
        '8OCt2010, Use the user selected Font in the Reports (frmFonts).
        Dim titleFont As Font = frmFonts.FontDisplay
        Dim borderPen As Pen = frmFonts.RptPenColor

        ' 24bpp has no alpha channel, and Clear below paints it white; rptW and rptHt must be
        ' positive or the Bitmap constructor throws.
        Dim rptBitmap As Bitmap = New Bitmap(rptW, rptHt, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        Dim myGraphics As Graphics = Graphics.FromImage(rptBitmap)

        '1Feb2010, Erase the previous Report
        myGraphics.Clear(Color.White)

        ' Set up the view port with origin at a standard device resolution
        myGraphics.PageUnit = GraphicsUnit.Display

        ' Do the drawing here

        'Draw the Top border at 1/2 of thick line width.
        'The graphics line used here is a tri-line, the middle line must be 1/2 the set line width
        myGraphics.DrawLine(borderPen, 0, 4, rptW, 4)

        '5OCt2010, Add the Report Title at the Lower Left Corner in Large Font
        'Set the point of origin
        Dim TitleXY As PointF = New PointF(8, 5)

        'Draw the report Title
        myGraphics.DrawString(title, titleFont, Brushes.Black, TitleXY, strFormat)

        ' Flush all graphics changes to the bitmap
        myGraphics.Flush()
        myGraphics.Dispose()
        strFormat.Dispose()

        ' Now return the bitmap
        Return rptBitmap
    End Function

    'PrintPictureBoxAsPicture(PrinterSettings, PlotPbx)
    Public Sub PrintPictureBoxAsPicture(ByVal ps As PrinterSettings, ByVal pbx As PictureBox)

        ' Clone gives the document its own settings, so later changes to pd.PrinterSettings do not
        ' reach ps.
        Dim pd As PrintDocument = New PrintDocument()

        ' Set the Printer.
        ' If ps is the PrinterSettings object,
        ' set PrinterName to a valid printer.
        pd.PrinterSettings = CType(ps.Clone(), PrinterSettings)

    End Sub


    Public Sub SetMenuButtonImages()
        Dim saveDir As String = Application.StartupPath + "\Toolbar_Images\FamFam_Images\"

    End Sub

End Module

''' <summary>
''' Typed list of ABM that adds no members to List(Of ABM).
''' </summary>
Public Class ABMList
    Inherits System.Collections.Generic.List(Of ABM)

End Class
