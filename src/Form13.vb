Imports Excel = Microsoft.Office.Interop.Excel


''' <summary>
''' Loads the exercise table into the typed DataSet, and every bound control, the grid and the
''' navigator see those rows through one BindingSource. The Enabled flags of the four buttons act as
''' the form's mode. Button1 adds a row, writes it to the database and switches to entry mode, where
''' only Button2 saves and returns to browse mode. Button4 will not close the form while entry mode
''' is on, and Button3 copies the grid into an Excel sheet saved at a fixed path. The Excel COM
''' objects are released afterwards.
''' </summary>
Public Class Form13

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer sets ClearBeforeFill, so this replaces any rows already in the table rather
        ' than appending to them.
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)
        Button1.Enabled = True
        ' Browse mode starts here, and the Enabled state of Button2 is the flag that Button4
        ' checks before closing.
        Button2.Enabled = False

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate commits the focused control's pending value before AddNew moves the current
        ' position to the new row.
        Me.Validate()

        'Οταν πατηθεί το Button1 προστίθεται ένα νέο record
        Ασκήσεις_επιλογής_του_σωστούBindingSource.AddNew()
        Ασκήσεις_επιλογής_του_σωστούBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.

        'Καθώς πατάται το Button1, ένα νέο record προστίθεται  και υποβάλλονται οι αλλαγές στη βάση δεδομένων 
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        'Οταν πατηθεί το Button1 γίνεται ενεργό το Button2 
        Button1.Enabled = False
        Button2.Enabled = True
        ' Export stays disabled until Button2 saves and ends entry mode.
        Button3.Enabled = False
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' EndEdit commits the row that AddNew left open, UpdateAll writes it to the database, and Fill
    ''' reloads the table so the form shows what was stored.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Καθαροισμός όλων των προσωρινών αλλαγών που εκκρεμούν
        Me.Validate()
        Ασκήσεις_επιλογής_του_σωστούBindingSource.EndEdit()

        'Αποθήκευση όλων των αλλαγών στη βάση δεδομένων
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        'Τα περιεχόμενα της Βάσης και της Φόρμας επανέρχονται στην προηγούμενη κατάσταση.
        Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)

        'Κατά την αποθήκευση ενημέρωσης της εγγραφής, το Button2 γίνεται ανενεργό και το πλήκτρο Button1 γίνεται ενεργό για τις νέες εισαγωγές
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Saves and reloads the same way as Button2, and resets the button states as it does.
    ''' </summary>
    Private Sub Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Click
        'Καθαροισμός όλων των προσωρινών αλλαγών που εκκρεμούν
        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.

        Ασκήσεις_επιλογής_του_σωστούBindingSource.EndEdit()

        'Αποθήκευση όλων των αλλαγών στη βάση δεδομένων
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        'Τα περιεχόμενα της Βάσης και της Φόρμας επανέρχονται στην προηγούμενη κατάσταση.
        Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim missing = System.Reflection.Missing.Value

        ' Δέχεται τα αρχικά αποτελέσματα από τη Datagridview
        'Ενεργοποίηση της βιβλιοθήκης Microsoft Excel και εκκίνησή της
        Dim excelApp = New Excel.Application()
        Dim excelBook As Excel.Workbook = Nothing
        Dim excelWorksheet As Excel.Worksheet = Nothing
        Try
            excelBook = excelApp.Workbooks.Add(missing)
            excelWorksheet = excelBook.ActiveSheet

            ' Grid row xrow goes to sheet row xrow+2 and grid column xcol to sheet column xcol+1, with
            ' row 1 kept for headers; for example, grid cell (0,0) lands in Cells(2,1). Headers are
            ' written only inside these loops, so an empty grid gives a blank sheet.
            For xrow = 0 To Ασκήσεις_επιλογής_του_σωστούDataGridView.RowCount - 1  'Οριζόντια

                For xcol = 0 To Ασκήσεις_επιλογής_του_σωστούDataGridView.ColumnCount - 1  'Κάθετα

                    For f = 1 To Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns.Count
                        'Αντιγραφή της κεφαλίδας(τίτλοι στηλών του πίνακα)
                        excelWorksheet.Cells(1, f) = Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns(f - 1).HeaderText

                        'Αντιγραφή της τιμής του κελιού
                        excelWorksheet.Cells(xrow + 2, xcol + 1) = Ασκήσεις_επιλογής_του_σωστούDataGridView.Item(xcol, xrow).Value

                    Next

                Next       ' Για άλλο xcol

            Next           ' Για άλλο xrow

            'Εκχώρηση του αρχείου excel στον σκληρό δίσκο  

            IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise")

            ' The previous export is deleted first so that the same fixed path is reused on every run.
            If (FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")) Then
                ' If file found, delete it
                FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")

            End If
            excelWorksheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")

        Finally
            ' Τερματισμός λειτουργίας Excel
            If excelBook IsNot Nothing Then excelBook.Close(False)
            ' The workbook is closed and Excel quit before the COM references are released below.
            excelApp.Quit()

            ' Απελευθέρωση αντικειμένου excel
            releaseObject(excelApp)
            If excelBook IsNot Nothing Then releaseObject(excelBook)
            If excelWorksheet IsNot Nothing Then releaseObject(excelWorksheet)
        End Try

        ' ενημέρωση χρήστη και άνοιγμα αρχείου excel
        Dim result As MsgBoxResult = MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx." & Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            ' User chose Yes.
            Try
                Process.Start("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")
            Catch er As System.ComponentModel.Win32Exception ' Under Mono, no program opens a document.
                System.Windows.Forms.MessageBox.Show(er.Message)
            End Try
        End If


    End Sub

    'Απελευθέρωση τυχόν φραγής του αρχείου excel στη μνήμη του υπολογιστή
    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject drops this runtime reference to the Excel object. Setting obj to
            ' Nothing clears only the ByVal parameter, not the caller's variable.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing

        Finally
            ' GC.Collect runs from Finally, so it runs even when the release throws.
            GC.Collect()

        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        'Εάν βρίσκεται το Button2 σε ΕΝΕΡΓΗ κατάσταση πρέπει να αποτραπεί το κλείσιμο της Φόρμας 
        If Me.Button2.Enabled = True Then
            ' Button2 is enabled only after Button1 has added a row, so the form stays open until
            ' that row is saved.
            MsgBox("Please save new exercise!")
            'Εάν βρίσκεται το Button2 σε ΑΝΕΝΕΡΓΗ κάτασταση , η Φόρμα έχει τον ελεγχο και κλείνει.
        Else : Me.Close()
        End If
    End Sub


End Class
