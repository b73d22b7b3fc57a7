' Fills a printable audit form from one separator-joined string, then saves or prints a picture of
' it. On Load, Populate_Screen calls Get_Str once per field, and each call removes the front of
' the shared global Gs_Str_2_Print. Because of that, the order of the reads must match the order
' in which the fields were joined. The first field is the target file name, kept in sFilename. On
' Shown, Print2File draws Panel_Main into a bitmap and writes it as a .bmp to that name.
' Print_2_Printer instead copies the whole window from screen into m_PrintBitmap, and the
' PrintPage handler draws that bitmap.
Imports System.IO
Imports System.IO.Ports
Partial Public Class Audit_Print
    Inherits Form

    ''' <summary>
    ''' The next field of Gs_Str_2_Print, which Audit.Assemble_String fills just before this form
    ''' opens: the field and its separator (Gs_Member_Sep) are taken off the front, the last field
    ''' is the rest, and "" comes back once it is empty.
    ''' </summary>
    Private Function Get_Str() As String
        ' InStr is 1-based and returns 0 when the separator is absent, so 0 marks the last field.
        ' Example with a one-character separator S and the text "ab" & S & "cd": InStr returns 3,
        ' Left keeps the 2 characters "ab", and Mid from 3 + 1 = 4 leaves "cd". The next call
        ' finds no S, returns "cd" and empties the text, and every call after that returns "".
        Dim iPos As Integer = InStr(Gs_Str_2_Print, Gs_Member_Sep)
        If iPos = 0 Then
            ' Concatenating with "" turns a Nothing string into "", so the caller never receives
            ' Nothing. InStr also returns 0 for Nothing, which routes that case to this branch.
            Get_Str = Gs_Str_2_Print & ""
            Gs_Str_2_Print = ""
        Else
            Get_Str = Strings.Left(Gs_Str_2_Print, iPos - 1)
            ' Skipping Len(Gs_Member_Sep) characters removes the whole separator even when it is
            ' longer than one character, so no separator text leaks into the next field.
            Gs_Str_2_Print = Mid(Gs_Str_2_Print, iPos + Len(Gs_Member_Sep))
        End If
    End Function

    ''' <summary>
    ''' The program and console firmware versions, as Save_Audit writes them in the audit file.
    ''' </summary>
    Private Function Software_Firmware() As String
        Software_Firmware = "Software/Firmware: " & Gs_Version
        ' The suffix is added only for a positive Gi_Main_Version. With version text V and 0 the
        ' result is "Software/Firmware: V"; with 3 it is "Software/Firmware: V-3".
        If Gi_Main_Version > 0 Then Software_Firmware = Software_Firmware & "-" & CStr(Gi_Main_Version)
    End Function

    Private Sub Audit_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling happens during Load, before the form is first displayed, so the image that Shown
        ' saves already holds the filled controls.
        Populate_Screen()
    End Sub

    ''' <summary>
    ''' Once on screen, the audit is saved to the .bmp file named in its first field.
    ''' </summary>
    Private Sub Audit_Print_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' By now Load has run Populate_Screen, so sFilename holds the first field of the audit
        ' string. Shown is raised only the first time the form is displayed, so the file is
        ' written once per form instance.
        Print2File(sFilename)
    End Sub

    ''' <summary>
    ''' Each Get_Str call consumes one field, so the order of statements here is the field layout.
    ''' Inserting, removing or reordering a read shifts every later control onto the wrong value.
    ''' Once the text runs out, Get_Str returns "" for every remaining read, which leaves the text
    ''' controls blank.
    ''' </summary>
    Public Sub Populate_Screen()
        Dim str As String = "" 'blank string

        '-- this is a require string there is where the file name is stored. and populates the top label with the file name.
        Label_SW_FW_Ver.Text = Software_Firmware() 'Gets Software version

        ' The first field is the save path. It is kept only in sFilename for Print2File and is not
        ' shown on any control.
        sFilename = Get_Str() 'Sets file name. save file name in hidden string 1

        Label_Title.Text = Get_Str() 'Gets the name of the file
        TextBox_Name.Text = Get_Str() 'gets the text from the text box and stores in textbox of audit print
        Label_Date.Text = Get_Str() 'sets label date to get string, which is the date.
        Label_Console_Name.Text = Get_Str() 'Sets the console name to the string

        Label_Thermo.Text = Get_Str() 'Sets the thermo string from file into the label
        ' Assigning a string to a Boolean property uses VB's implicit conversion, so this field
        ' must read like "True", "False" or a number (0 is False, any other number True). Any
        ' other text, including the "" returned after the string is used up, throws
        ' InvalidCastException. The same holds for every later Visible and Checked read.
        PictureBox_TC.Visible = Get_Str() 'setting the picture box visible to what is in the file
        ' Only a shown indicator recolors the heading. When it is hidden, the heading keeps its
        ' designer colors, since nothing here resets them.
        If PictureBox_TC.Visible = True Then 'if the picture box is visible
            Label_Thermo.BackColor = Color.DarkGreen 'make the backcolor dark green
            Label_Thermo.ForeColor = Color.White 'change the text to white
        End If
        ' After the section maximum and its unit, each row takes five fields in a fixed order:
        ' reference, max, con, min, result. The thermocouple section reads two sets of 8 rows,
        ' which is 80 fields for its rows.
        TextBox_TC_Var_Max.Text = Get_Str()
        Label_TC_Unit.Text = Get_Str()
        TextBox_TC_1_Ref1.Text = Get_Str()
        Label_TC_1_Max1.Text = Get_Str()
        Label_TC_1_Con1.Text = Get_Str()
        Label_TC_1_Min1.Text = Get_Str()
        Label_TC_1_Result1.Text = Get_Str()

        TextBox_TC_1_Ref2.Text = Get_Str()
        Label_TC_1_Max2.Text = Get_Str()
        Label_TC_1_Con2.Text = Get_Str()
        Label_TC_1_Min2.Text = Get_Str()
        Label_TC_1_Result2.Text = Get_Str()

        TextBox_TC_1_Ref3.Text = Get_Str()
        Label_TC_1_Max3.Text = Get_Str()
        Label_TC_1_Con3.Text = Get_Str()
        Label_TC_1_Min3.Text = Get_Str()
        Label_TC_1_Result3.Text = Get_Str()

        TextBox_TC_1_Ref4.Text = Get_Str()
        Label_TC_1_Max4.Text = Get_Str()
        Label_TC_1_Con4.Text = Get_Str()
        Label_TC_1_Min4.Text = Get_Str()
        Label_TC_1_Result4.Text = Get_Str()

        TextBox_TC_1_Ref5.Text = Get_Str()
        Label_TC_1_Max5.Text = Get_Str()
        Label_TC_1_Con5.Text = Get_Str()
        Label_TC_1_Min5.Text = Get_Str()
        Label_TC_1_Result5.Text = Get_Str()

        TextBox_TC_1_Ref6.Text = Get_Str()
        Label_TC_1_Max6.Text = Get_Str()
        Label_TC_1_Con6.Text = Get_Str()
        Label_TC_1_Min6.Text = Get_Str()
        Label_TC_1_Result6.Text = Get_Str()

        TextBox_TC_1_Ref7.Text = Get_Str()
        Label_TC_1_Max7.Text = Get_Str()
        Label_TC_1_Con7.Text = Get_Str()
        Label_TC_1_Min7.Text = Get_Str()
        Label_TC_1_Result7.Text = Get_Str()

        TextBox_TC_1_Ref8.Text = Get_Str()
        Label_TC_1_Max8.Text = Get_Str()
        Label_TC_1_Con8.Text = Get_Str()
        Label_TC_1_Min8.Text = Get_Str()
        Label_TC_1_Result8.Text = Get_Str()

        TextBox_TC_2_Ref1.Text = Get_Str()
        Label_TC_2_Max1.Text = Get_Str()
        Label_TC_2_Con1.Text = Get_Str()
        Label_TC_2_Min1.Text = Get_Str()
        Label_TC_2_Result1.Text = Get_Str()

        TextBox_TC_2_Ref2.Text = Get_Str()
        Label_TC_2_Max2.Text = Get_Str()
        Label_TC_2_Con2.Text = Get_Str()
        Label_TC_2_Min2.Text = Get_Str()
        Label_TC_2_Result2.Text = Get_Str()

        TextBox_TC_2_Ref3.Text = Get_Str()
        Label_TC_2_Max3.Text = Get_Str()
        Label_TC_2_Con3.Text = Get_Str()
        Label_TC_2_Min3.Text = Get_Str()
        Label_TC_2_Result3.Text = Get_Str()

        TextBox_TC_2_Ref4.Text = Get_Str()
        Label_TC_2_Max4.Text = Get_Str()
        Label_TC_2_Con4.Text = Get_Str()
        Label_TC_2_Min4.Text = Get_Str()
        Label_TC_2_Result4.Text = Get_Str()

        TextBox_TC_2_Ref5.Text = Get_Str()
        Label_TC_2_Max5.Text = Get_Str()
        Label_TC_2_Con5.Text = Get_Str()
        Label_TC_2_Min5.Text = Get_Str()
        Label_TC_2_Result5.Text = Get_Str()

        TextBox_TC_2_Ref6.Text = Get_Str()
        Label_TC_2_Max6.Text = Get_Str()
        Label_TC_2_Con6.Text = Get_Str()
        Label_TC_2_Min6.Text = Get_Str()
        Label_TC_2_Result6.Text = Get_Str()

        TextBox_TC_2_Ref7.Text = Get_Str()
        Label_TC_2_Max7.Text = Get_Str()
        Label_TC_2_Con7.Text = Get_Str()
        Label_TC_2_Min7.Text = Get_Str()
        Label_TC_2_Result7.Text = Get_Str()

        TextBox_TC_2_Ref8.Text = Get_Str()
        Label_TC_2_Max8.Text = Get_Str()
        Label_TC_2_Con8.Text = Get_Str()
        Label_TC_2_Min8.Text = Get_Str()
        Label_TC_2_Result8.Text = Get_Str()

        Label_Delta_P.Text = Get_Str()
        PictureBox_Del_P.Visible = Get_Str()
        If PictureBox_Del_P.Visible = True Then
            Label_Delta_P.BackColor = Color.DarkGreen
            Label_Delta_P.ForeColor = Color.White
        End If
        ' Unlike the thermocouple section, this one reads two unit fields (Unit2, then Unit)
        ' before its 14 rows of five. The Del_H and Vac sections use the same header shape, while
        ' Baro reads only Unit2 and a single row.
        TextBox_Del_P_Var_Max.Text = Get_Str()
        Label_Delta_P_Unit2.Text = Get_Str()
        Label_Delta_P_Unit.Text = Get_Str()
        TextBox_Del_P_Ref1.Text = Get_Str()
        Label_Del_P_Max1.Text = Get_Str()
        Label_Del_P_Con1.Text = Get_Str()
        Label_Del_P_Min1.Text = Get_Str()
        Label_Del_P_Result1.Text = Get_Str()

        TextBox_Del_P_Ref2.Text = Get_Str()
        Label_Del_P_Max2.Text = Get_Str()
        Label_Del_P_Con2.Text = Get_Str()
        Label_Del_P_Min2.Text = Get_Str()
        Label_Del_P_Result2.Text = Get_Str()

        TextBox_Del_P_Ref3.Text = Get_Str()
        Label_Del_P_Max3.Text = Get_Str()
        Label_Del_P_Con3.Text = Get_Str()
        Label_Del_P_Min3.Text = Get_Str()
        Label_Del_P_Result3.Text = Get_Str()

        TextBox_Del_P_Ref4.Text = Get_Str()
        Label_Del_P_Max4.Text = Get_Str()
        Label_Del_P_Con4.Text = Get_Str()
        Label_Del_P_Min4.Text = Get_Str()
        Label_Del_P_Result4.Text = Get_Str()

        TextBox_Del_P_Ref5.Text = Get_Str()
        Label_Del_P_Max5.Text = Get_Str()
        Label_Del_P_Con5.Text = Get_Str()
        Label_Del_P_Min5.Text = Get_Str()
        Label_Del_P_Result5.Text = Get_Str()

        TextBox_Del_P_Ref6.Text = Get_Str()
        Label_Del_P_Max6.Text = Get_Str()
        Label_Del_P_Con6.Text = Get_Str()
        Label_Del_P_Min6.Text = Get_Str()
        Label_Del_P_Result6.Text = Get_Str()

        TextBox_Del_P_Ref7.Text = Get_Str()
        Label_Del_P_Max7.Text = Get_Str()
        Label_Del_P_Con7.Text = Get_Str()
        Label_Del_P_Min7.Text = Get_Str()
        Label_Del_P_Result7.Text = Get_Str()

        TextBox_Del_P_Ref8.Text = Get_Str()
        Label_Del_P_Max8.Text = Get_Str()
        Label_Del_P_Con8.Text = Get_Str()
        Label_Del_P_Min8.Text = Get_Str()
        Label_Del_P_Result8.Text = Get_Str()

        TextBox_Del_P_Ref9.Text = Get_Str()
        Label_Del_P_Max9.Text = Get_Str()
        Label_Del_P_Con9.Text = Get_Str()
        Label_Del_P_Min9.Text = Get_Str()
        Label_Del_P_Result9.Text = Get_Str()

        TextBox_Del_P_Ref10.Text = Get_Str()
        Label_Del_P_Max10.Text = Get_Str()
        Label_Del_P_Con10.Text = Get_Str()
        Label_Del_P_Min10.Text = Get_Str()
        Label_Del_P_Result10.Text = Get_Str()

        TextBox_Del_P_Ref11.Text = Get_Str()
        Label_Del_P_Max11.Text = Get_Str()
        Label_Del_P_Con11.Text = Get_Str()
        Label_Del_P_Min11.Text = Get_Str()
        Label_Del_P_Result11.Text = Get_Str()

        TextBox_Del_P_Ref12.Text = Get_Str()
        Label_Del_P_Max12.Text = Get_Str()
        Label_Del_P_Con12.Text = Get_Str()
        Label_Del_P_Min12.Text = Get_Str()
        Label_Del_P_Result12.Text = Get_Str()

        TextBox_Del_P_Ref13.Text = Get_Str()
        Label_Del_P_Max13.Text = Get_Str()
        Label_Del_P_Con13.Text = Get_Str()
        Label_Del_P_Min13.Text = Get_Str()
        Label_Del_P_Result13.Text = Get_Str()

        TextBox_Del_P_Ref14.Text = Get_Str()
        Label_Del_P_Max14.Text = Get_Str()
        Label_Del_P_Con14.Text = Get_Str()
        Label_Del_P_Min14.Text = Get_Str()
        Label_Del_P_Result14.Text = Get_Str()

        Label_Baro.Text = Get_Str()
        PictureBox_Baro.Visible = Get_Str()
        If PictureBox_Baro.Visible = True Then
            Label_Baro.BackColor = Color.DarkGreen
            Label_Baro.ForeColor = Color.White
        End If
        TextBox_Baro_Max.Text = Get_Str()
        Label_Baro_Unit2.Text = Get_Str()

        TextBox_Baro_Ref.Text = Get_Str()
        Label_Baro_Max.Text = Get_Str()
        Label_Baro_Con.Text = Get_Str()
        Label_Baro_Min.Text = Get_Str()
        Label_Baro_Result.Text = Get_Str()

        Label_Del_H.Text = Get_Str()
        PictureBox_Del_H.Visible = Get_Str()
        If PictureBox_Del_H.Visible = True Then
            Label_Del_H.BackColor = Color.DarkGreen
            Label_Del_H.ForeColor = Color.White
        End If
        TextBox_Del_H_Var_Max.Text = Get_Str()
        Label_Delta_H_Unit2.Text = Get_Str()
        Label_Delta_H_Unit.Text = Get_Str()
        TextBox_Del_H_Ref1.Text = Get_Str()
        Label_Del_H_Max1.Text = Get_Str()
        Label_Del_H_Con1.Text = Get_Str()
        Label_Del_H_Min1.Text = Get_Str()
        Label_Del_H_Result1.Text = Get_Str()

        TextBox_Del_H_Ref2.Text = Get_Str()
        Label_Del_H_Max2.Text = Get_Str()
        Label_Del_H_Con2.Text = Get_Str()
        Label_Del_H_Min2.Text = Get_Str()
        Label_Del_H_Result2.Text = Get_Str()

        TextBox_Del_H_Ref3.Text = Get_Str()
        Label_Del_H_Max3.Text = Get_Str()
        Label_Del_H_Con3.Text = Get_Str()
        Label_Del_H_Min3.Text = Get_Str()
        Label_Del_H_Result3.Text = Get_Str()

        TextBox_Del_H_Ref4.Text = Get_Str()
        Label_Del_H_Max4.Text = Get_Str()
        Label_Del_H_Con4.Text = Get_Str()
        Label_Del_H_Min4.Text = Get_Str()
        Label_Del_H_Result4.Text = Get_Str()

        TextBox_Del_H_Ref5.Text = Get_Str()
        Label_Del_H_Max5.Text = Get_Str()
        Label_Del_H_Con5.Text = Get_Str()
        Label_Del_H_Min5.Text = Get_Str()
        Label_Del_H_Result5.Text = Get_Str()

        TextBox_Del_H_Ref6.Text = Get_Str()
        Label_Del_H_Max6.Text = Get_Str()
        Label_Del_H_Con6.Text = Get_Str()
        Label_Del_H_Min6.Text = Get_Str()
        Label_Del_H_Result6.Text = Get_Str()

        TextBox_Del_H_Ref7.Text = Get_Str()
        Label_Del_H_Max7.Text = Get_Str()
        Label_Del_H_Con7.Text = Get_Str()
        Label_Del_H_Min7.Text = Get_Str()
        Label_Del_H_Result7.Text = Get_Str()

        Label_Vac.Text = Get_Str()
        PictureBox_Vac.Visible = Get_Str()
        If PictureBox_Vac.Visible = True Then
            Label_Vac.BackColor = Color.DarkGreen
            Label_Vac.ForeColor = Color.White
        End If
        TextBox_Vac_Max.Text = Get_Str()
        Label_Vac_Unit2.Text = Get_Str()
        Label_Vac_Unit.Text = Get_Str()
        TextBox_Vac_Ref1.Text = Get_Str()
        Label_Vac_Max1.Text = Get_Str()
        Label_Vac_Con1.Text = Get_Str()
        Label_Vac_Min1.Text = Get_Str()
        Label_Vac_Result1.Text = Get_Str()

        TextBox_Vac_Ref2.Text = Get_Str()
        Label_Vac_Max2.Text = Get_Str()
        Label_Vac_Con2.Text = Get_Str()
        Label_Vac_Min2.Text = Get_Str()
        Label_Vac_Result2.Text = Get_Str()

        Label_DGM.Text = Get_Str()
        PictureBox_DGM.Visible = Get_Str()
        If PictureBox_DGM.Visible = True Then
            Label_DGM.BackColor = Color.DarkGreen
            Label_DGM.ForeColor = Color.White
        End If
        Label_DGM_ID.Text = Get_Str()
        TextBox_DGM_Variation.Text = Get_Str()
        ' With AutoCheck on, setting a radio button's Checked to True clears its siblings in the
        ' same parent. So among buttons that share a parent, the last True field read wins.
        RadioButton_Using_DGM.Checked = Get_Str()
        RadioButton_DGM_Use_English.Checked = Get_Str()
        RadioButton_DGM_Use_Metric.Checked = Get_Str()

        CheckBox_Use_Chiller.Checked = Get_Str()

        '============ DGM_1 Pre-Numbers
        TextBox_WTM_Gamma.Text = Get_Str()
        TextBox_WTM_Start.Text = Get_Str()
        TextBox_WTM_End.Text = Get_Str()
        Label_WTM_Total.Text = Get_Str()
        TextBox_TC_Start.Text = Get_Str()
        TextBox_TC_End.Text = Get_Str()
        Label_WTM_TC_Avg.Text = Get_Str()
        TextBox_Vol2Test.Text = Get_Str() '341
        Label_Encoder.Text = Get_Str() '342
        Label_DGM_Temp_.Text = Get_Str()
        Label_DGM_Gamma.Text = Get_Str()
        Label_Audit_Gamma.Text = Get_Str()
        Label_Diff.Text = Get_Str()
        ' This result closes the first DGM block of 14 fields. The next two blocks read the same
        ' 14 fields in the same order into the controls suffixed 2 and 3.
        Label_DGM_Result.Text = Get_Str()

        '============ DGM_2 Pre-Numbers
        TextBox_WTM_Gamma2.Text = Get_Str()
        TextBox_WTM_Start2.Text = Get_Str()
        TextBox_WTM_End2.Text = Get_Str()
        Label_WTM_Total2.Text = Get_Str()
        TextBox_TC_Start2.Text = Get_Str()
        TextBox_TC_End2.Text = Get_Str()
        Label_WTM_TC_Avg2.Text = Get_Str()
        TextBox_Vol2Test2.Text = Get_Str() '341
        Label_Encoder2.Text = Get_Str() '342
        Label_DGM_Temp_2.Text = Get_Str()
        Label_DGM_Gamma2.Text = Get_Str()
        Label_Audit_Gamma2.Text = Get_Str()
        Label_Diff2.Text = Get_Str()
        Label_DGM_Result2.Text = Get_Str()

        '============ DGM_3 Pre-Numbers
        TextBox_WTM_Gamma3.Text = Get_Str()
        TextBox_WTM_Start3.Text = Get_Str()
        TextBox_WTM_End3.Text = Get_Str()
        Label_WTM_Total3.Text = Get_Str()
        TextBox_TC_Start3.Text = Get_Str()
        TextBox_TC_End3.Text = Get_Str()
        Label_WTM_TC_Avg3.Text = Get_Str()
        TextBox_Vol2Test3.Text = Get_Str() '341
        Label_Encoder3.Text = Get_Str() '342
        Label_DGM_Temp_3.Text = Get_Str()
        Label_DGM_Gamma3.Text = Get_Str()
        Label_Audit_Gamma3.Text = Get_Str()
        Label_Diff3.Text = Get_Str()
        Label_DGM_Result3.Text = Get_Str()

        TextBox_Final.Text = Get_Str()
        ' The final text is read before its visibility flag, and Label_Final2's text after it. A
        ' True flag also shows Label_Final2 and the first DGM result label. A False flag hides
        ' only the text box and leaves those two labels with whatever visibility they already had.
        TextBox_Final.Visible = Get_Str()
        Label_Final2.Text = Get_Str()
        If TextBox_Final.Visible = True Then
            Label_Final2.Visible = True
            Label_DGM_Result.Visible = True
        End If
        ' The notes are the last field read; any text still left in Gs_Str_2_Print after this
        ' stays in the global unconsumed.
        TextBox_Audit_Notes.Text = Get_Str()
        ' The console info is not taken from the audit string; it is copied from another form's
        ' version label. My.Forms returns that form's default instance, creating it first if none
        ' exists, and Trim drops leading and trailing spaces.
        Label_Console_Info.Text = Trim(My.Forms.WelteTra.Label_Version.Text)

    End Sub

    Private Sub Label_Baro_Click(sender As Object, e As EventArgs) Handles Label_Baro.Click

        ' Clicking the barometric heading closes this audit view by disposing the form.
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()

    End Sub

    ''' <summary>
    ''' The untyped parameter is an Object that hides the field of the same name, so the file goes
    ''' wherever the caller points; from Shown that is the first audit field.
    ''' </summary>
    Private Sub Print2File(ByVal sFilename) 'creates an image file of the screen.

        ' DisplayRectangle is used rather than the visible size, so for a scrolled panel the
        ' bitmap covers the whole scrollable area, not only the part on screen.
        Dim bm As New Bitmap(Panel_Main.DisplayRectangle.Width, Panel_Main.DisplayRectangle.Height)

        Draw_To_Bitmap(Panel_Main, bm, 0, 0)

        Try
            ' A failed save only shows a message, and the caller is not told.
            bm.Save(sFilename, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch ex As Exception
            MsgBox("ERROR: Unable to save to file_: " & sFilename)
        End Try

        ' Both a normal and a failed save reach this line because the Catch swallows the
        ' exception, so the bitmap's GDI+ memory is released either way.
        bm.Dispose()
        bm = Nothing

    End Sub


    '' Use a class scoped variable to hang onto the print document
    Private WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument


    Public Sub Print_2_Printer()

        ' The caption is cleared during capture so the printed image shows an empty title bar, and
        ' the saved title is put back afterwards.
        Dim m_title = Me.Text
        ' Refresh repaints the form now, so the screen pixels that GetDecoratedFormImage copies
        ' show its current contents.
        Me.Refresh()

        Try
            Me.Text = ""
            Me.m_PrintBitmap = Me.GetDecoratedFormImage
            ' Because the field is declared WithEvents, assigning a new PrintDocument attaches
            ' m_PrintDocument_PrintPage to it. Print then raises PrintPage, which draws
            ' m_PrintBitmap.
            Me.m_PrintDocument = New System.Drawing.Printing.PrintDocument
            ' PrintDocument margins are in hundredths of an inch, so 50 is a half-inch left
            ' margin. With OriginAtMargins set, the page Graphics starts at the margin corner.
            Me.m_PrintDocument.DefaultPageSettings.Margins.Left = 50
            Me.m_PrintDocument.OriginAtMargins = True
            Me.m_PrintDocument.Print()
            Me.Text = m_title

        Catch ex As System.Exception
            ' Any exception thrown while capturing or printing reaches this handler and gets the
            ' same default-printer message.
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")
        End Try
        Me.Refresh()


    End Sub

    ' Define a Bitmap class-scoped variable to hang-onto
    ''' <summary>
    ''' Returns a bitmap of the whole window as it looks on screen, with the same resolution as the
    ''' screen graphics.
    ''' </summary>
    Private Function GetDecoratedFormImage() As System.Drawing.Bitmap
        ' The screen Graphics is passed to the Bitmap constructor so the image takes the screen's
        ' resolution. Me.Width and Me.Height are the outer size, including border and caption.
        Dim G As System.Drawing.Graphics = Me.CreateGraphics
        Dim printBitMap As New System.Drawing.Bitmap(Me.Width, Me.Height, G)
        Dim memGrph As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(printBitMap)
        Dim dc1 As IntPtr = memGrph.GetHdc
        ' GetWindowDC gives a device context for the whole window, title bar and borders included.
        ' BitBlt with SRCCOPY copies its pixels unchanged into the bitmap's context, so the result
        ' is what is painted on screen, not a fresh rendering of the controls.
        Dim dc2 As IntPtr = GetWindowDC(Me.Handle)
        BitBlt(dc1, 0, 0, Me.Width, Me.Height, dc2, 0, 0, SRCCOPY)
        ' The HDC must be released before GDI+ can use the bitmap again. The bitmap is returned to
        ' Print_2_Printer, which keeps it in m_PrintBitmap for PrintPage.
        memGrph.ReleaseHdc(dc1)
        Return printBitMap
    End Function

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage

        ' Try to print it
        Dim printBmapX As Integer = e.MarginBounds.X + (e.MarginBounds.Width - Me.m_PrintBitmap.Width) \ 2
        Dim printBmapY As Integer = e.MarginBounds.Y + (e.MarginBounds.Height - Me.m_PrintBitmap.Height) \ 2
        printBmapX = 0
        printBmapY = 0
        ' Drawing at 0, 0 puts the image's top-left corner at the margin corner set by
        ' OriginAtMargins in Print_2_Printer.
        e.Graphics.DrawImage(Me.m_PrintBitmap, printBmapX, printBmapY)
        ' Only one page is printed, so any part of the window image that does not fit on that page
        ' is left out.
        e.HasMorePages = False

    End Sub


    ''' <summary>
    ''' Each value is a separate bit, 1 through 32, so several options can be combined with Or into
    ''' one value and tested with And. The names follow the Win32 PRF_ print flags.
    ''' </summary>
    Private Enum EDrawingOptions
        PRF_CHECKVISIBLE = 1
        PRF_NONCLIENT = 2
        PRF_CLIENT = 4
        PRF_ERASEBKGND = 8
        PRF_CHILDREN = 16
        PRF_OWNED = 32
    End Enum


End Class
