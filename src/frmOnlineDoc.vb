' Lists the PDF documents that are installed under the application folder and opens the one the
' user clicks. On load, the form reads two numbered sections of autorun.inf and keeps each
' "id,description" value. It then checks which ids have a PDF on disk and packs those entries into
' consecutive slots, which two label control arrays display. Clicking a label rebuilds the file
' path from its packed slot and hands it to the shell. Moving the mouse over a label shows only
' that label's pointer bitmap, and moving it over the bare form hides them all. The load handler
' must run its steps in order, because each step fills the fields the next one reads.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmOnlineDoc
	Inherits System.Windows.Forms.Form

    'Of all constants stored in the inf file, only the
    'following will be referenced:
    Private Const mcnMAX_KEYS As Short = 34
    ''' <summary>
    ''' This bound and the one above serve as both the highest inf key number read and the upper
    ''' bound of the matching arrays. Keys therefore run 1-34 and 1-7, and slot 0 of every array
    ''' stays unused.
    ''' </summary>
    Private Const mcnMAX_KEYS_CJC As Short = 7
    ''' <summary>
    ''' Looked for only in the application folder; the load handler joins it to msAppPath to form
    ''' msInfPath.
    ''' </summary>
    Private Const mcsINF_FILE As String = "autorun.inf"
    Private Const mcsDELIM_EXE As String = "$(root)\"
    Private Const mcsAUTORUN As String = "autorun"
    ''' <summary>
    ''' Section names passed to VBGetPrivateProfileString by FetchInfKeyValue; the keys inside each
    ''' section are the numbers 1, 2, 3 and so on.
    ''' </summary>
    Private Const mcsOnlineDoc As String = "OnlineDoc"
    Private Const mcsOnlineDocCJC As String = "CJOnlineDoc"

    'THERE ARE LOCAL VARIABLES USED TO HOLD GLOBAL VARIABLE
    Private msAppPath As String
    ''' <summary>
    ''' Holds msAppPath plus the inf file name. After load, msAppPath above always ends in a
    ''' backslash.
    ''' </summary>
    Private msInfPath As String
    ''' <summary>
    ''' Indexed by inf key number 1-34, not packed. An entry stays empty when its key is missing or
    ''' its value has no comma, and the description array keeps the text after the comma.
    ''' </summary>
    Private msOnlineDocAppID(mcnMAX_KEYS) As String
    Private msOnlineDocAppDescr(mcnMAX_KEYS) As String
    ''' <summary>
    ''' Same layout for the CJ section, keys 1-7.
    ''' </summary>
    Private msOnlineDocAppIDCJC(mcnMAX_KEYS_CJC) As String
    Private msOnlineDocAppDescrCJC(mcnMAX_KEYS_CJC) As String
    ''' <summary>
    ''' Counts of packed entries, returned by the two Fetch functions and used as loop bounds in
    ''' DisplayAvailPDFs.
    ''' </summary>
    Private NumOfPDFs As Short
    Private NumofPDFsCJC As Short
    ''' <summary>
    ''' Packed copies: slots 1 to NumOfPDFs hold only the entries whose PDF exists, in inf key
    ''' order, so label n shows slot n+1.
    ''' </summary>
    Private AppPDFsAppID(mcnMAX_KEYS) As String
    Private AppPDFsDescr(mcnMAX_KEYS) As String
    ''' <summary>
    ''' Packed CJ copies, slots 1 to NumofPDFsCJC, read by the CJ labels and their click handler.
    ''' </summary>
    Private AppPDFsAppID_CJC(mcnMAX_KEYS_CJC) As String
    Private AppPDFsDescr_CJC(mcnMAX_KEYS_CJC) As String

    ''' <summary>
    ''' Bound to the ANSI entry point. The result is a value above 32 on success and 32 or less on
    ''' failure; no exception is raised.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("shell32.dll", EntryPoint:="ShellExecuteA")> Private Shared Function ShellExecute(ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    End Function

''' <summary>
''' Must run after both Fetch functions have set the counts and packed arrays. Labels past the
''' counts keep the state set in the designer.
''' </summary>
Function DisplayAvailPDFs() As Short

    ' Declared as Object, so the loop counters and lblCases(Index1 - 1) are late bound, which
    ' Option Strict Off allows.
    Dim Index1 As Object
    Dim Index2 As Object

    'This routine populates available PDF text to label fields on Form.
    For Index1 = 1 To NumOfPDFs
        lblCases(Index1 - 1).Enabled = True
        lblCases(Index1 - 1).Text = AppPDFsDescr(Index1)
    Next Index1
    ' When no CJ PDF was found, the count is 0 and this loop body never runs.
    For Index2 = 1 To NumofPDFsCJC
        lblCasesCJC(Index2 - 1).Enabled = True
        lblCasesCJC(Index2 - 1).Text = AppPDFsDescr_CJC(Index2)
    Next Index2

End Function

''' <summary>
''' Walks inf keys 1-34 and copies each entry whose PDF file exists into the next free packed slot,
''' then returns how many were copied. For example, if keys 1 and 3 have ids but only key 3's file
''' exists, slot 1 gets key 3's id and description and the result is 1.
''' </summary>
Function FetchAvailablePDFs() As Short

    On Error Resume Next

    Dim File_OS As String
    Dim index As Short
    Dim id As String

    Dim inst_path As String
    Dim PDFsIndex As Short


    ' Error trapping is switched off again before any work, so a failure in Dir reaches the
    ' caller, which is the load handler's ErrHandler.
    On Error GoTo 0

    PDFsIndex = 0
    For index = 1 To mcnMAX_KEYS
        id = msOnlineDocAppID(index)

        ' Under Option Compare Text this also treats a Nothing entry as empty, so keys with no
        ' usable value skip the disk check.
        If id <> "" Then
            ' Each id has its own folder, so id "XY" gives msAppPath &
            ' "osas\bbj\XY\document\XYDOC.PDF".
            inst_path = msAppPath & "osas\bbj\" & id & "\document\" & id & "DOC.PDF"
            ' Dir returns the file name when the file exists and an empty string when it does not.
            File_OS = Dir(inst_path, FileAttribute.Normal)
        Else
            File_OS = ""
        End If

        If File_OS <> "" Then
            ' Pre-incremented, so packing starts at slot 1, matching the 1-based loops elsewhere.
            PDFsIndex = PDFsIndex + 1
            'This is where the result is coming out in label.
            AppPDFsDescr(PDFsIndex) = msOnlineDocAppDescr(index)
            AppPDFsAppID(PDFsIndex) = id
            File_OS = ""
        End If
    Next index

    ' Becomes NumOfPDFs in the load handler.
    FetchAvailablePDFs = PDFsIndex

End Function

''' <summary>
''' Same packing as FetchAvailablePDFs for CJ keys 1-7. It has no error statements, so a failure
''' propagates to the load handler.
''' </summary>
Function FetchAvailablePDFsCJC() As Short

    Dim File_OS As String
    Dim index As Short
    Dim id As String

    Dim inst_path As String
    Dim PDFsIndex As Short


    PDFsIndex = 0
    For index = 1 To mcnMAX_KEYS_CJC
        id = msOnlineDocAppIDCJC(index)

        If id <> "" Then
            ' All CJ PDFs share one folder, ce\document, and the id is only the file name prefix,
            ' so id "XY" checks ...\ce\document\XYDOC.PDF.
            inst_path = msAppPath & "osas\bbj\ce\document\" & id & "DOC.PDF"
            File_OS = Dir(inst_path, FileAttribute.Normal)
        Else
            File_OS = ""
        End If

        If File_OS <> "" Then
            PDFsIndex = PDFsIndex + 1
            'This is where the result is coming out in label.
            AppPDFsDescr_CJC(PDFsIndex) = msOnlineDocAppDescrCJC(index)
            AppPDFsAppID_CJC(PDFsIndex) = id
            File_OS = ""
        End If
    Next index

    FetchAvailablePDFsCJC = PDFsIndex

End Function

''' <summary>
''' Fills the unpacked id and description arrays from both inf sections, keyed by number. It returns
''' no value, and callers ignore the result.
''' </summary>
Function FetchInfKeyValue() As Short

    Dim inf_curval As String
    Dim field_x As Short

    Dim InfIndex As Short

    ' Read .ini file to get appid of available PDFs in autorun.inf
    For InfIndex = 1 To mcnMAX_KEYS

        ' The key name is the loop number as text, "1" through "34", read from the OnlineDoc
        ' section of msInfPath.
        inf_curval = VBGetPrivateProfileString(mcsOnlineDoc, VB6.Format(InfIndex), msInfPath)
        If inf_curval <> vbNullString Then

            ' Only the first comma splits the value, so a description may itself contain commas. A
            ' value with no comma leaves both array entries untouched.
            field_x = InStr(inf_curval, ",", CompareMethod.Text)

            If field_x > 0 Then

                'Storing AppID id corresponds to PDFs in AppID_index parse field_x - 1

                msOnlineDocAppID(InfIndex) = Mid(inf_curval, 1, field_x - 1)
                ' For "XY,Some title", field_x is 3, so the id is Mid(…,1,2) = "XY" and the
                ' description is Mid(…,4,…) = "Some title". Asking for Len characters simply runs
                ' to the end of the string.
                msOnlineDocAppDescr(InfIndex) = Mid(inf_curval, field_x + 1, Len(inf_curval))

            End If
        End If
    Next InfIndex

    ' Reads keys 1-7 of the CJOnlineDoc section into the CJ arrays, splitting them the same way.
    For InfIndex = 1 To mcnMAX_KEYS_CJC

        inf_curval = VBGetPrivateProfileString(mcsOnlineDocCJC, VB6.Format(InfIndex), msInfPath)

        If inf_curval <> vbNullString Then

            field_x = InStr(inf_curval, ",", CompareMethod.Text)

            If field_x > 0 Then

                'Storing AppID id corresponds to PDFs in AppID_CJ_index parse field_x - 1

                msOnlineDocAppIDCJC(InfIndex) = Mid(inf_curval, 1, field_x - 1)
                msOnlineDocAppDescrCJC(InfIndex) = Mid(inf_curval, field_x + 1, Len(inf_curval))

            End If
        End If
    Next InfIndex

End Function

    ''' <summary>
    ''' Centres the form, resolves the application folder, fills the document lists and loads the
    ''' pointer bitmap. Any error in these steps jumps to ErrHandler, and the steps after the
    ''' failing one do not run.
    ''' </summary>
    Private Sub frmOnlineDoc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo ErrHandler

        Dim Cursor As System.Drawing.Bitmap


        ' Centres the form horizontally: with 15 twips per pixel, a 1024 px screen and a 400 px
        ' form give (15360 - 6000) / 2 = 4680 twips, which is 312 px from the left. The next line
        ' does the same vertically.
        Me.Left = VB6.TwipsToPixelsX(System.Math.Floor((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
        Me.Top = VB6.TwipsToPixelsY(System.Math.Floor((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))
        msAppPath = My.Application.Info.DirectoryPath
        ' Adds a trailing backslash when it is missing, so the relative folder strings appended
        ' later join correctly, e.g. "D:\Prog" becomes "D:\Prog\".
        If VB.Right(msAppPath, 1) <> "\" Then
            msAppPath = msAppPath & "\"
        End If

        msInfPath = msAppPath & mcsINF_FILE

        ' The order matters: the inf arrays must be filled before the file checks, and the packed
        ' arrays and counts must exist before the labels are captioned.
        FetchInfKeyValue()
        NumOfPDFs = FetchAvailablePDFs()
        NumofPDFsCJC = FetchAvailablePDFsCJC()
        DisplayAvailPDFs()

        ' The bitmap is loaded after the lists are filled, so if it is missing or unreadable, the
        ' error message appears and the markers just stay blank. One Bitmap instance is shared by
        ' all 32 markers.
        Cursor = System.Drawing.Bitmap.FromFile(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "cursor.bmp"))
        ' Makes white pixels see-through, so only the non-white shape of the bitmap shows over the
        ' form.
        Cursor.MakeTransparent(System.Drawing.Color.White)
        'load bitmap to each pointer
        picPointer1.Image = Cursor
        picPointer2.Image = Cursor
        picPointer3.Image = Cursor
        picPointer4.Image = Cursor
        picPointer5.Image = Cursor
        picPointer6.Image = Cursor
        picPointer7.Image = Cursor
        picPointer8.Image = Cursor
        picPointer9.Image = Cursor
        picPointer10.Image = Cursor
        picPointer11.Image = Cursor
        picPointer12.Image = Cursor
        picPointer13.Image = Cursor
        picPointer14.Image = Cursor
        picPointer15.Image = Cursor
        picPointer16.Image = Cursor
        picPointer17.Image = Cursor
        picPointer18.Image = Cursor
        picPointer19.Image = Cursor
        picPointer20.Image = Cursor
        picPointer21.Image = Cursor
        picPointer22.Image = Cursor
        picPointer23.Image = Cursor
        picPointer24.Image = Cursor
        picPointer25.Image = Cursor
        picPointer26.Image = Cursor

        picPointerCJ1.Image = Cursor
        picPointerCJ2.Image = Cursor
        picPointerCJ3.Image = Cursor
        picPointerCJ4.Image = Cursor
        picPointerCJ5.Image = Cursor
        picPointerCJ6.Image = Cursor

        Exit Sub

ErrHandler:
        ' Shows the error number and text. The form still opens with whatever was set before the
        ' error.
        MsgBox(Err.Number & "--" & Err.Description)

    End Sub

''' <summary>
''' Opens a fixed web address through the shell with the "open" verb and show command 1. hwnd is
''' never assigned, so 0 is passed as the owner window. The Index argument is not used.
''' </summary>
Private Sub InstAcrobat_Click(ByRef Index As Short)


    ' Call ShellExecute Windows API to browse to Adobe Website and retrieve Acrobat Reader
    Dim hwnd As Integer, lpOperation As String, lpFile As String, lpParameters As String
    Dim lpDirectory As String, nShowCmd As Integer, X As Integer


    lpOperation = "open"
    lpFile = "http://www.adobe.com"
    lpParameters = CStr(0)
    lpDirectory = CStr(0)
    ' The parameter and directory arguments are the string "0". The shell's return code is stored
    ' in X.
    X = ShellExecute(hwnd, lpOperation, lpFile, lpParameters, lpDirectory, 1)

End Sub

''' <summary>
''' Opens the PDF behind the clicked main label. Label index n reads packed slot n+1, which matches
''' how DisplayAvailPDFs captioned the labels.
''' </summary>
Private Sub lblCases_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCases.Click

        Dim Index As Short = lblCases.GetIndex(eventSender)
        Dim FileName As String

        On Error GoTo ErrHandler

        ' Uses the same per-id folder layout that FetchAvailablePDFs checked, but takes the id
        ' from the packed array rather than the inf key array.
        FileName = msAppPath & "\osas\bbj\" & AppPDFsAppID(Index + 1) & "\document\" & AppPDFsAppID(Index + 1) & "DOC.PDF"

        ' A null operation runs the file's default verb, and 3 is SW_SHOWMAXIMIZED. ShellExecute
        ' reports failure as a return value of 32 or less and raises no error, so ErrHandler only
        ' covers building the path.
        ShellExecute(Me.Handle.ToInt32, Nothing, FileName, Nothing, "", 3)

        Exit Sub

ErrHandler:
        MsgBox(Err.Number & "--" & Err.Description)

End Sub

''' <summary>
''' Opens the PDF behind the clicked CJ label from the shared ce\document folder, using packed CJ
''' slot Index + 1.
''' </summary>
Private Sub lblCasesCJC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCasesCJC.Click

        Dim Index As Short = lblCasesCJC.GetIndex(eventSender)
        Dim FileName As String

        On Error GoTo ErrHandler

        FileName = msAppPath & "\osas\bbj\" & "ce\document\" & AppPDFsAppID_CJC(Index + 1) & "DOC.PDF"

        ShellExecute(Me.Handle.ToInt32, Nothing, FileName, Nothing, "", 3)

        Exit Sub

ErrHandler:
        MsgBox(Err.Number & "--" & Err.Description)

End Sub

''' <summary>
''' Passes the label's array index 0-25 straight to IconsOn, which shows picPointer(index + 1).
''' </summary>
Private Sub lblCases_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCases.MouseMove

        Dim Index As Short = lblCases.GetIndex(eventSender)
        IconsOn(Index)

End Sub
Private Sub lblCasesCJC_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCasesCJC.MouseMove

        Dim Index As Short = lblCasesCJC.GetIndex(eventSender)

        ' Shifts CJ label indexes past the 26 main markers, so CJ label 0 becomes 26 and shows
        ' picPointerCJ1.
        Index = Index + 26
        IconsOn(Index)

End Sub
    ''' <summary>
    ''' The form's own MouseMove fires only while the cursor is over the bare form and not over a
    ''' child label, so leaving any label hides every marker.
    ''' </summary>
    Private Sub frmOnlineDoc_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        'Call the function to turn the bitmaps off.
        'since there is no clicking by the mouse, no need to Call another function to
        'start the next form.
        'Otherwise, there may be two forms open at the same time.
        IconsOff()
    End Sub

    ''' <summary>
    ''' Makes the marker for Index visible and hides every other one, so at most one marker shows at
    ''' a time. Pointer indexes 0-25 map to picPointer1-26 and 26-31 map to picPointerCJ1-6.
    ''' </summary>
    Function IconsOn(ByRef Index As Short) As Object
        Dim PointerIndex As Short

        ' Each pass compares against the requested index and changes Visible only when it differs
        ' from the wanted state.
        For PointerIndex = 0 To 33
            If PointerIndex = Index Then
                If PointerIndex = 0 Then
                    If Not picPointer1.Visible Then
                        'display Icon 1 if it is not visible.
                        picPointer1.Visible = True
                    End If
                End If
                If PointerIndex = 1 Then
                    If Not picPointer2.Visible Then
                        picPointer2.Visible = True
                    End If
                End If
                If PointerIndex = 2 Then
                    If Not picPointer3.Visible Then
                        picPointer3.Visible = True
                    End If
                End If
                If PointerIndex = 3 Then
                    If Not picPointer4.Visible Then
                        picPointer4.Visible = True
                    End If
                End If
                If PointerIndex = 4 Then
                    If Not picPointer5.Visible Then
                        picPointer5.Visible = True
                    End If
                End If
                If PointerIndex = 5 Then
                    If Not picPointer6.Visible Then
                        picPointer6.Visible = True
                    End If
                End If
                If PointerIndex = 6 Then
                    If Not picPointer7.Visible Then
                        picPointer7.Visible = True
                    End If
                End If
                If PointerIndex = 7 Then
                    If Not picPointer8.Visible Then
                        picPointer8.Visible = True
                    End If
                End If
                If PointerIndex = 8 Then
                    If Not picPointer9.Visible Then
                        picPointer9.Visible = True
                    End If
                End If
                If PointerIndex = 9 Then
                    If Not picPointer10.Visible Then
                        picPointer10.Visible = True
                    End If
                End If
                If PointerIndex = 10 Then
                    If Not picPointer11.Visible Then
                        picPointer11.Visible = True
                    End If
                End If
                If PointerIndex = 11 Then
                    If Not picPointer12.Visible Then
                        picPointer12.Visible = True
                    End If
                End If
                If PointerIndex = 12 Then
                    If Not picPointer13.Visible Then
                        picPointer13.Visible = True
                    End If
                End If
                If PointerIndex = 13 Then
                    If Not picPointer14.Visible Then
                        picPointer14.Visible = True
                    End If
                End If
                If PointerIndex = 14 Then
                    If Not picPointer15.Visible Then
                        picPointer15.Visible = True
                    End If
                End If
                If PointerIndex = 15 Then
                    If Not picPointer16.Visible Then
                        picPointer16.Visible = True
                    End If
                End If
                If PointerIndex = 16 Then
                    If Not picPointer17.Visible Then
                        picPointer17.Visible = True
                    End If
                End If
                If PointerIndex = 17 Then
                    If Not picPointer18.Visible Then
                        picPointer18.Visible = True
                    End If
                End If
                If PointerIndex = 18 Then
                    If Not picPointer19.Visible Then
                        picPointer19.Visible = True
                    End If
                End If
                If PointerIndex = 19 Then
                    If Not picPointer20.Visible Then
                        picPointer20.Visible = True
                    End If
                End If
                If PointerIndex = 20 Then
                    If Not picPointer21.Visible Then
                        picPointer21.Visible = True
                    End If
                End If
                If PointerIndex = 21 Then
                    If Not picPointer22.Visible Then
                        picPointer22.Visible = True
                    End If
                End If
                If PointerIndex = 22 Then
                    If Not picPointer23.Visible Then
                        picPointer23.Visible = True
                    End If
                End If
                If PointerIndex = 23 Then
                    If Not picPointer24.Visible Then
                        picPointer24.Visible = True
                    End If
                End If
                If PointerIndex = 24 Then
                    If Not picPointer25.Visible Then
                        picPointer25.Visible = True
                    End If
                End If
                If PointerIndex = 25 Then
                    If Not picPointer26.Visible Then
                        picPointer26.Visible = True
                    End If
                End If

                If PointerIndex = 26 Then
                    If Not picPointerCJ1.Visible Then
                        picPointerCJ1.Visible = True
                    End If
                End If
                If PointerIndex = 27 Then
                    If Not picPointerCJ2.Visible Then
                        picPointerCJ2.Visible = True
                    End If
                End If
                If PointerIndex = 28 Then
                    If Not picPointerCJ3.Visible Then
                        picPointerCJ3.Visible = True
                    End If
                End If
                If PointerIndex = 29 Then
                    If Not picPointerCJ4.Visible Then
                        picPointerCJ4.Visible = True
                    End If
                End If
                If PointerIndex = 30 Then
                    If Not picPointerCJ5.Visible Then
                        picPointerCJ5.Visible = True
                    End If
                End If
                If PointerIndex = 31 Then
                    If Not picPointerCJ6.Visible Then
                        picPointerCJ6.Visible = True
                    End If
                End If

            Else
                'mouse cursor is still on the label so turn the rest of the
                'pictureBox imagine off.
                If PointerIndex = 0 Then
                    ' The else branch hides the marker for each index other than the one under the
                    ' cursor, and leaves it alone if it is already hidden.
                    If picPointer1.Visible Then
                        'Turn off Icon if the mouse cursor on label is off.
                        picPointer1.Visible = False
                    End If
                End If
                If PointerIndex = 1 Then
                    If picPointer2.Visible Then
                        picPointer2.Visible = False
                    End If
                End If
                If PointerIndex = 2 Then
                    If picPointer3.Visible Then
                        picPointer3.Visible = False
                    End If
                End If
                If PointerIndex = 3 Then
                    If picPointer4.Visible Then
                        picPointer4.Visible = False
                    End If
                End If
                If PointerIndex = 4 Then
                    If picPointer5.Visible Then
                        picPointer5.Visible = False
                    End If
                End If
                If PointerIndex = 5 Then
                    If picPointer6.Visible Then
                        picPointer6.Visible = False
                    End If
                End If
                If PointerIndex = 6 Then
                    If picPointer7.Visible Then
                        picPointer7.Visible = False
                    End If
                End If
                If PointerIndex = 7 Then
                    If picPointer8.Visible Then
                        picPointer8.Visible = False
                    End If
                End If
                If PointerIndex = 8 Then
                    If picPointer9.Visible Then
                        picPointer9.Visible = False
                    End If
                End If
                If PointerIndex = 9 Then
                    If picPointer10.Visible Then
                        picPointer10.Visible = False
                    End If
                End If
                If PointerIndex = 10 Then
                    If picPointer11.Visible Then
                        picPointer11.Visible = False
                    End If
                End If
                If PointerIndex = 11 Then
                    If picPointer12.Visible Then
                        picPointer12.Visible = False
                    End If
                End If
                If PointerIndex = 12 Then
                    If picPointer13.Visible Then
                        picPointer13.Visible = False
                    End If
                End If
                If PointerIndex = 13 Then
                    If picPointer14.Visible Then
                        picPointer14.Visible = False
                    End If
                End If
                If PointerIndex = 14 Then
                    If picPointer15.Visible Then
                        picPointer15.Visible = False
                    End If
                End If
                If PointerIndex = 15 Then
                    If picPointer16.Visible Then
                        picPointer16.Visible = False
                    End If
                End If
                If PointerIndex = 16 Then
                    If picPointer17.Visible Then
                        picPointer17.Visible = False
                    End If
                End If
                If PointerIndex = 17 Then
                    If picPointer18.Visible Then
                        picPointer18.Visible = False
                    End If
                End If
                If PointerIndex = 18 Then
                    If picPointer19.Visible Then
                        picPointer19.Visible = False
                    End If
                End If
                If PointerIndex = 19 Then
                    If picPointer20.Visible Then
                        picPointer20.Visible = False
                    End If
                End If
                If PointerIndex = 20 Then
                    If picPointer21.Visible Then
                        picPointer21.Visible = False
                    End If
                End If
                If PointerIndex = 21 Then
                    If picPointer22.Visible Then
                        picPointer22.Visible = False
                    End If
                End If
                If PointerIndex = 22 Then
                    If picPointer23.Visible Then
                        picPointer23.Visible = False
                    End If
                End If
                If PointerIndex = 23 Then
                    If picPointer24.Visible Then
                        picPointer24.Visible = False
                    End If
                End If
                If PointerIndex = 24 Then
                    If picPointer25.Visible Then
                        picPointer25.Visible = False
                    End If
                End If
                If PointerIndex = 25 Then
                    If picPointer26.Visible Then
                        picPointer26.Visible = False
                    End If
                End If
                If PointerIndex = 26 Then
                    If picPointerCJ1.Visible Then
                        picPointerCJ1.Visible = False
                    End If
                End If
                If PointerIndex = 27 Then
                    If picPointerCJ2.Visible Then
                        picPointerCJ2.Visible = False
                    End If
                End If
                If PointerIndex = 28 Then
                    If picPointerCJ3.Visible Then
                        picPointerCJ3.Visible = False
                    End If
                End If
                If PointerIndex = 29 Then
                    If picPointerCJ4.Visible Then
                        picPointerCJ4.Visible = False
                    End If
                End If
                If PointerIndex = 30 Then
                    If picPointerCJ5.Visible Then
                        picPointerCJ5.Visible = False
                    End If
                End If
                If PointerIndex = 31 Then
                    If picPointerCJ6.Visible Then
                        picPointerCJ6.Visible = False
                    End If
                End If

            End If
        Next PointerIndex

    End Function

    ''' <summary>
    ''' Hides all 32 markers, the 26 main ones and the 6 CJ ones, and changes Visible only when a
    ''' marker is currently shown.
    ''' </summary>
    Function IconsOff() As Object

        'mouse is dragged away from the label, turn all bitmaps off.
        If picPointer1.Visible Then
            picPointer1.Visible = False
        End If
        If picPointer2.Visible Then
            picPointer2.Visible = False
        End If
        If picPointer3.Visible Then
            picPointer3.Visible = False
        End If
        If picPointer4.Visible Then
            picPointer4.Visible = False
        End If
        If picPointer5.Visible Then
            picPointer5.Visible = False
        End If
        If picPointer6.Visible Then
            picPointer6.Visible = False
        End If
        If picPointer7.Visible Then
            picPointer7.Visible = False
        End If
        If picPointer8.Visible Then
            picPointer8.Visible = False
        End If
        If picPointer9.Visible Then
            picPointer9.Visible = False
        End If
        If picPointer10.Visible Then
            picPointer10.Visible = False
        End If
        If picPointer11.Visible Then
            picPointer11.Visible = False
        End If
        If picPointer12.Visible Then
            picPointer12.Visible = False
        End If
        If picPointer13.Visible Then
            picPointer13.Visible = False
        End If
        If picPointer14.Visible Then
            picPointer14.Visible = False
        End If
        If picPointer15.Visible Then
            picPointer15.Visible = False
        End If
        If picPointer16.Visible Then
            picPointer16.Visible = False
        End If
        If picPointer17.Visible Then
            picPointer17.Visible = False
        End If
        If picPointer18.Visible Then
            picPointer18.Visible = False
        End If
        If picPointer19.Visible Then
            picPointer19.Visible = False
        End If
        If picPointer20.Visible Then
            picPointer20.Visible = False
        End If
        If picPointer21.Visible Then
            picPointer21.Visible = False
        End If
        If picPointer22.Visible Then
            picPointer22.Visible = False
        End If
        If picPointer23.Visible Then
            picPointer23.Visible = False
        End If
        If picPointer24.Visible Then
            picPointer24.Visible = False
        End If
        If picPointer25.Visible Then
            picPointer25.Visible = False
        End If
        If picPointer26.Visible Then
            picPointer26.Visible = False
        End If
        'CJC icons
        If picPointerCJ1.Visible Then
            picPointerCJ1.Visible = False
        End If
        If picPointerCJ2.Visible Then
            picPointerCJ2.Visible = False
        End If
        If picPointerCJ3.Visible Then
            picPointerCJ3.Visible = False
        End If
        If picPointerCJ4.Visible Then
            picPointerCJ4.Visible = False
        End If
        If picPointerCJ5.Visible Then
            picPointerCJ5.Visible = False
        End If
        If picPointerCJ6.Visible Then
            picPointerCJ6.Visible = False
        End If
    End Function

    ''' <summary>
    ''' Clicking a marker does nothing; only the labels open documents.
    ''' </summary>
    Private Sub picPointer18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPointer18.Click

    End Sub

    Private Sub picPointer9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPointer9.Click

    End Sub
End Class
