Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports ZedGraph
Imports System.Configuration
Imports Microsoft.Win32
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Imaging
Imports System.Xml.Serialization
Imports System.Deployment.Application
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. It restores the database from the backup when no registration
    ''' row exists, reads the stored codes and runs the trial, education or licensed branch. It then
    ''' pads the deployment version, backs the database up, fills the data set, checks the lock and
    ''' gift lists and applies fixed data corrections. It relies on the shared con and com objects,
    ''' and the education lock paths can end the process before the rest of the method runs.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs before con is opened, so the table adapter works through its own connection
        ' and not the shared one.
        Me.Supplier_ingredients_repTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_ingredients_rep)
        Panel9.Height = 36


        Me.DoubleBuffered = True

        ' Gives Panel52 half of the width the bar has left beside Panel37, which pushes Panel37 to
        ' the centre; with a 1000 pixel bar and a 400 pixel Panel37, Panel52 becomes 300 wide.
        Panel52.Width = (Bottom_Options_Bar.Width - Panel37.Width) / 2
        ' The division yields a Double that VB rounds to an Integer width with banker's rounding:
        ' a 1001 pixel Panel80 gives (1001 - 756) / 2 = 122.5, stored as 122.
        Panel82.Width = (Panel80.Width - 756) / 2

        ' Uses the connection string named CONSTR from the application config; con and com are
        ' shared with the rest of the form, so com runs against whatever this opens.
        con.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("CONSTR").ConnectionString
        con.Open()
        Dim bytes As Byte()
        Dim ms As MemoryStream
        Dim imgParam As SqlCeParameter

        Dim machinecode As String

        Dim count As Long = 0 'this var will be used for a check in the user_data table that will determine whether auto backup will take place

        com.CommandText = "select count(*) from user_data"

        Try
            ' A failing query, for instance when the table is missing, is treated like an empty
            ' table and so leads to the restore below.
            count = com.ExecuteScalar
        Catch ex As Exception
            count = 0
        End Try

        ' Closed before the restore, so the copy below does not overwrite a database file this
        ' connection still holds open.
        con.Close()


        If count < 1 Then

            ' This is the same MyDocuments file that each load reaching the backup step further
            ' down overwrites, so a restore brings back the database as it was at the last such
            ' start.
            Dim sourcefile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\KMN_AutoBackup.kmn"

            Dim destinationfile As String = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\food_cost_xl.sdf"

            Try
                ' Overwrites the deployed database file; a missing backup or any copy error is
                ' ignored and the load carries on with the existing file.
                System.IO.File.Copy(sourcefile, destinationfile, True)

            Catch ex As Exception

            End Try

        End If

        ' Reopened after any restore, so the reads below see the restored data.
        con.Open()

        com.CommandText = "select fullcode from user_data"

        Try
            ' ExecuteScalar returns the first column of the first row; on an empty table it
            ' returns Nothing rather than DBNull, so fullcode stays Nothing and the NONE fallback
            ' below does not apply.
            fullcode = com.ExecuteScalar

            ' Runs the same query a second time only to test for a database NULL.
            If com.ExecuteScalar Is DBNull.Value Then
                fullcode = "NONE"
            End If
        Catch ex As Exception
            fullcode = "NONE"
        End Try


        com.CommandText = "select boxcode from user_data"

        Try
            ' Same pattern as fullcode: an empty user_data table leaves boxcode as Nothing, which
            ' later code replaces with a placeholder or lets a Catch absorb.
            boxcode = com.ExecuteScalar

            If com.ExecuteScalar Is DBNull.Value Then
                boxcode = "NONE"
            End If
        Catch ex As Exception
            boxcode = "NONE"
        End Try


        'Login Initialize
        ms = New MemoryStream()
        ' Encodes the picture shown in aquablu as JPEG bytes, which are written into the logo
        ' column of one fixed supplier row on each load that reaches this point.
        aquablu.Image.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
        bytes = ms.ToArray()
        imgParam = New SqlCeParameter("logo", bytes)
        ' Cleared first so that parameters left on the shared command by earlier code are not sent
        ' with this statement.
        com.Parameters.Clear()
        com.CommandText = "update supplier set logo = @logo where code ='717de520-1346-46a8-a7aa-0bc975395e1b' "
        com.Parameters.Add(imgParam)
        com.ExecuteNonQuery()

        ' IsFirstRun is true on the first launch of a newly installed or updated ClickOnce
        ' version; because the backup file must also be absent, an update or reinstall with an
        ' existing backup stays out of this new-trial branch.
        If (ApplicationDeployment.CurrentDeployment.IsFirstRun _
         And Not IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\KMN_AutoBackup.kmn")) Then

            'If the app is being run for the first time, skip the activation steps.

            boxcode = "TRIAL"

            Dim power As String

            ' The absolute value of the machine name's hash becomes a string of digits that is
            ' appended to TRIAL to form the value stored with the trial registration row.
            machinecode = Math.Abs(System.Environment.MachineName.GetHashCode())

            power = boxcode & machinecode

            ' Cleared so the logo parameter from the update above is not carried into this insert.
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@power", power)
            ' Adds a registration row holding a new id, the TRIAL marker, the combined machine
            ' value and the current time.
            com.CommandText = "insert into user_data values (newid(),'TRIAL',@power,getdate())"

            com.ExecuteNonQuery()


            Try
                ' Creating ops fails when the table already exists; that error is swallowed and
                ' the install-date row is inserted anyway.
                com.CommandText = "CREATE TABLE [ops] (" &
                                        "[code] nvarchar(50) NOT NULL DEFAULT newid(), " &
                                "[install_date] datetime NULL DEFAULT getdate()" &
                                ");"
                com.ExecuteNonQuery()
            Catch ex As Exception

            End Try


            ' The getdate() value stored here is the starting point of the trial countdown that
            ' later launches read back.
            com.CommandText = "insert into ops values (newid(),getdate())"
            com.ExecuteNonQuery()

            Label126.Visible = True
            front_trial_notice.Text = "24 ώρες δοκιμαστικής χρήσης"
            front_trial_notice.Visible = True

            MsgBox("Καλώς ήλθατε στη δοκιμαστική έκδοση του Κοστολογίου με...Νού!", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")

        ElseIf boxcode = "TRIAL" Then

            ' ExecuteScalar returns the first row's install_date, so if ops holds several rows
            ' only the first one drives the countdown.
            com.CommandText = "select install_date from ops"
            Dim date_installed_string As String = ""
            date_installed_string = com.ExecuteScalar
            ' The DateTime is turned into text and parsed back using the same current culture, so
            ' the value survives the round trip.
            Dim date_installed As DateTime = DateTime.Parse(date_installed_string)


            'evaluation period is 48 hours
            If 48 - (Date.Now.Subtract(date_installed).Hours + Date.Now.Subtract(date_installed).Days * 24) > 0 And Date.Now.Year = date_installed.Year And Date.Now.Month = date_installed.Month Then

                ' Remaining hours are 48 minus (whole days times 24 plus leftover hours).
                ' Installed at 10:00 one day and opened at 14:30 the next gives 1 * 24 + 4 = 28
                ' elapsed and 20 left. The branch also needs the current year and month to equal
                ' those of the install date.
                Label126.Text = CStr(48 - (Date.Now.Subtract(date_installed).Hours + Date.Now.Subtract(date_installed).Days * 24)) & " ώρες απομένουν! Ενεργοποιήστε τώρα!"
                front_trial_notice.Text = CStr(48 - (Date.Now.Subtract(date_installed).Hours + Date.Now.Subtract(date_installed).Days * 24)) & " ώρες απομένουν για ενεργοποίηση!"

                ' Answering Yes switches to the tab pages at indexes 10 and 3, the same pages
                ' every activation prompt in this method opens.
                If MsgBox("Μόνο " & CStr(48 - (Date.Now.Subtract(date_installed).Hours + Date.Now.Subtract(date_installed).Days * 24)) & " ώρες απομένουν, θέλετε να ενεργοποιήσετε τώρα;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then
                    TabControl1.SelectedIndex = 10
                    TabControl3.SelectedIndex = 3
                End If

                Label126.Visible = True


            Else

                ' With user_data cleared, the next launch finds no registration and goes through
                ' the restore step at the top of this method.
                com.CommandText = "delete from user_data"
                com.ExecuteNonQuery()

                ' If the user declines, a second prompt asks again, and only a second refusal
                ' shows the closing message.
                If MsgBox("Η δωρεάν χρήση του Κοστολογίου με...Νού έχει λήξει! Θέλετε να ενεργοποιήσετε το αντίγραφό σας τώρα;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then

                    TabControl1.SelectedIndex = 10
                    TabControl3.SelectedIndex = 3

                ElseIf MsgBox("Τα δεδομένα σας θα μείνουν ανέπαφα αλλά δεν θα μπορείτε να χρησιμοποιήσετε το πρόγραμμα μέχρι να το ενεργοποιήσετε, θέλετε να το ενεργοποιήσετε τώρα;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.Yes Then

                    TabControl1.SelectedIndex = 10
                    TabControl3.SelectedIndex = 3

                Else

                    MsgBox("Το πρόγραμμα θα κλείσει, θα μπορείτε να το χρησιμοποιήσετε μόνο εφόσον το ενεργοποιήσετε!", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")

                End If


            End If

        Else

            'code that manages education-only version evaluation 

            Try

                ' No EDU row means this is the first run of an education code on this machine;
                ' after that, the EDU row carries the expiry date locally.
                com.CommandText = "select count(*) from ops where code = 'EDU'"

                If com.ExecuteScalar = 0 Then

                    'this code will be executed only once, the first time the app is run by an education user

                    Dim smcon As New SqlConnection
                    ' A separate SQL Server connection and command, distinct from the local con
                    ' and com, used only for the education schedule lookup.
                    Dim smcom As New SqlCommand("", smcon)

                    ' Any failure from here on, such as an unreachable server, is swallowed by the
                    ' outer Catch and skips the whole education check.
                    smcon.ConnectionString = Decrypt(NETCON)
                    smcon.Open()

                    smcom.Parameters.AddWithValue("@boxcode", boxcode)
                    smcom.CommandText = "SELECT count(*) FROM educational_schedule where boxcode = @boxcode"

                    ' A box code that is not in the schedule just closes the remote connection and
                    ' falls through to the common code below.
                    If smcom.ExecuteScalar = 0 Then

                        smcon.Close()

                    Else

                        Dim tempdateexpira As String = ""
                        Dim tempdateinstalled As String = ""

                        ' Year, month and day are read by three separate queries and joined back
                        ' together as text below.
                        smcom.CommandText = "select datepart(year,expiradion) from educational_schedule where boxcode = @boxcode"
                        Dim eyear As Integer = smcom.ExecuteScalar

                        smcom.CommandText = "select datepart(month,expiradion) from educational_schedule where boxcode = @boxcode"
                        Dim emonth As Integer = smcom.ExecuteScalar

                        smcom.CommandText = "select datepart(day,expiradion) from educational_schedule where boxcode = @boxcode"
                        Dim eday As Integer = smcom.ExecuteScalar

                        ' Stores the expiry date in the install_date column of an EDU row, so
                        ' later launches read it locally instead of contacting the server. The
                        ' parts are joined without padding, so month 3 and day 7 end in -3-7.
                        com.CommandText = "insert into ops values ('EDU','" & eyear & "-" & emonth & "-" & eday & "')"
                        com.ExecuteScalar()

                        ' The school column is read into tempdateinstalled and used only as text
                        ' inside the messages.
                        smcom.CommandText = "select school from educational_schedule where boxcode = @boxcode"

                        tempdateinstalled = smcom.ExecuteScalar

                        Dim term As New TimeSpan(15, 0, 0, 0) 'this contains 15 days which is the duration window for education-only vesion

                        ' The warning fires only when today is exactly 15 days before expiry; a
                        ' launch on any other day skips it.
                        If DateTime.Parse(eyear & "-" & emonth & "-" & eday).Subtract(term).Year = Date.Now.Year And DateTime.Parse(eyear & "-" & emonth & "-" & eday).Subtract(term).Month = Date.Now.Month And DateTime.Parse(eyear & "-" & emonth & "-" & eday).Subtract(term).Day = Date.Now.Day Then

                            If MsgBox("Η ακαδημαϊκή σας άδεια για το Κοστολόγιο με...Νού από " & tempdateinstalled & " λήγει σε 15 ημέρες! Παρακαλούμε να αγοράσετε έναν κωδικό και να ενεργοποιήσετε το πρόγραμμα για να μπορέσετε να συνεχίσετε να το χρησιμοποιείτε. Θέλετε να μεταβείτε στο e-shop μας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού") = MsgBoxResult.Yes Then

                                System.Diagnostics.Process.Start("http://shop.example/products.aspx")

                            End If

                        End If

                        'here we must lock the activation

                        If Date.Now.Year = eyear And Date.Now.Month = emonth And Date.Now.Day = eday Then

                            'expiration date has expired, finally activation was locked out

                            MsgBox("Η ακαδημαϊκή σας άδεια από " & tempdateinstalled & " έχει λήξει. Το πρόγραμμα θα κλειδώσει. Μπορείτε να αγοράσετε έναν κωδικό ενεργοποίησης για να συνεχίσετε να χρησιμοποιείτε το Κοστολόγιο με...Νού από το e-shop μας. Το πρόγραμμα στη συνέχεια θα κλείσει και θα οδηγηθείτε στο e-shop μας για να μπορέσετε να αποκτήσετε έναν κωδικό ενεργοποίησης.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")

                            ' Marks the code as locked on the remote schedule before the local
                            ' registration rows are deleted.
                            smcom.CommandText = "update educational_schedule set [locked] = 1 where boxcode = @boxcode"
                            smcom.ExecuteNonQuery()

                            com.CommandText = "delete from user_data"
                            com.ExecuteNonQuery()

                            smcon.Close()

                            System.Diagnostics.Process.Start("http://shop.example/products.aspx")

                            ' End stops the process at once, so nothing after this point in the
                            ' method runs.
                            con.Close()

                            End

                        End If


                    End If


                Else

                    'this code is executed every time the app is run from the education-only user

                    Dim tempdateexpira As String = ""
                    Dim tempdateinstalled As String = ""

                    ' The EDU row's install_date holds the expiry date written on the first
                    ' education run, so these parts are the expiry year, month and day.
                    com.CommandText = "select datepart(year,install_date) from ops where code = 'EDU'"
                    Dim tyear As Integer = com.ExecuteScalar

                    com.CommandText = "select datepart(month,install_date) from ops where code = 'EDU'"
                    Dim tmonth As Integer = com.ExecuteScalar

                    com.CommandText = "select datepart(day,install_date) from ops where code = 'EDU'"
                    Dim tday As Integer = com.ExecuteScalar

                    Dim term As New TimeSpan(15, 0, 0, 0) 'this contains 15 days which is the duration window for education-only vesion

                    ' As in the first-run branch, the warning and the lock each match one exact
                    ' calendar day only: the day 15 days before expiry and the expiry day itself.
                    If DateTime.Parse(tyear & "-" & tmonth & "-" & tday).Subtract(term).Year = Date.Now.Year And DateTime.Parse(tyear & "-" & tmonth & "-" & tday).Subtract(term).Month = Date.Now.Month And DateTime.Parse(tyear & "-" & tmonth & "-" & tday).Subtract(term).Day = Date.Now.Day Then

                        If MsgBox("Η ακαδημαϊκή σας άδεια για το Κοστολόγιο με...Νού λήγει σε 15 ημέρες! Παρακαλούμε να αγοράσετε έναν κωδικό και να ενεργοποιήσετε το πρόγραμμα για να μπορέσετε να συνεχίσετε να το χρησιμοποιείτε. Θέλετε να μεταβείτε στο e-shop μας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού") = MsgBoxResult.Yes Then

                            System.Diagnostics.Process.Start("http://shop.example/products.aspx")

                        End If

                    End If

                    'here we must lock the activation

                    If Date.Now.Year = tyear And Date.Now.Month = tmonth And Date.Now.Day = tday Then

                        'expiration date has expired, finally activation was locked out

                        MsgBox("Η ακαδημαϊκή σας άδεια έχει λήξει. Το πρόγραμμα θα κλειδώσει. Μπορείτε να αγοράσετε έναν κωδικό ενεργοποίησης για να συνεχίσετε να χρησιμοποιείτε το Κοστολόγιο με...Νού από το e-shop μας. Το πρόγραμμα στη συνέχεια θα κλείσει και θα οδηγηθείτε στο e-shop μας για να μπορέσετε να αποκτήσετε έναν κωδικό ενεργοποίησης.", MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")

                        com.CommandText = "update educational_schedule set [locked] = 1 where boxcode = @boxcode"
                        com.CommandText = "delete from user_data"
                        ' Runs the delete from user_data, so the next launch starts on the
                        ' empty-registration path at the top.
                        com.ExecuteNonQuery()

                        System.Diagnostics.Process.Start("http://shop.example/products.aspx")

                        ' End terminates the process after the shop page is launched, skipping the
                        ' rest of the load.
                        con.Close()

                        End

                    End If

                End If

            Catch ex As Exception

            End Try

        End If

        ' Copied into a form-level field for use outside this method.
        publicboxcode = boxcode

        Dim major As String
        Dim minor As String
        Dim maint As String
        Dim revision As String
        Dim dapsh As String

        ' These defaults survive only if the version reads below fail.
        major = "0"
        maint = "0"
        minor = "0"
        revision = "0"
        dapsh = ""

        Dim mhtro As Integer


        ' Each part of the deployed ClickOnce version is read separately as an Integer and turned
        ' into text.
        mhtro = ApplicationDeployment.CurrentDeployment.CurrentVersion.Major
        major = mhtro.ToString
        mhtro = ApplicationDeployment.CurrentDeployment.CurrentVersion.Minor
        minor = mhtro.ToString
        mhtro = ApplicationDeployment.CurrentDeployment.CurrentVersion.Build
        maint = mhtro.ToString
        mhtro = ApplicationDeployment.CurrentDeployment.CurrentVersion.Revision
        revision = mhtro.ToString

        Try


            If Long.Parse(major) < 10 Then
                major = "0" + major
            End If

            If Long.Parse(minor) < 10 Then
                minor = "0" + minor
            End If

            If Long.Parse(maint) < 10 Then
                maint = "0" + maint
            End If

            If Long.Parse(revision) < 10 Then
                revision = "0" + revision
            End If

        Catch ex As Exception

        End Try

        Try
            dapsh = major & "" & minor & "" & maint & "" & revision
        Catch ex As Exception
            dapsh = "00.00.00.00"
        End Try

        Dim recoveryfile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\KMN_AutoBackup.kmn"

        ' Copies the live database to the backup used by the restore at the top of this method.
        ' This runs on each load that gets this far and replaces the previous backup; errors are
        ' ignored.
        Dim initialfile As String = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory & "\food_cost_xl.sdf"
        Try
            System.IO.File.Copy(initialfile, recoveryfile, True)

        Catch ex As Exception

        End Try

        Try
            Label160.Text = boxcode & " | " & major & "." & minor & "." & maint & "." & revision
            user_report_info = Label160.Text
        Catch ex As Exception
            Label160.Text = boxcode & " | " & "00.00.00.00 "
            user_report_info = Label160.Text
        End Try

        'Login Initialize


        Me.Supplier_comboTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_combo)
        Me.PHOTO_GALLERY_CATSTableAdapter.Fill(Me.Food_cost_xlDataSet.PHOTO_GALLERY_CATS)
        ' Brought to the front here and again after the update check at the end of the method.
        Panel1.BringToFront()

        Try
            ' Shows the machine-name hash multiplied by 3; Math.Abs throws for the one hash value
            ' that has no positive counterpart, and the Catch then leaves the text unchanged.
            web_machine_code.Text = Math.Abs(System.Environment.MachineName.GetHashCode())
            web_machine_code.Text = Long.Parse(web_machine_code.Text) * 3
        Catch ex As Exception

        End Try

        ' These fills run before the NULL and fixed-row corrections further down, so bound
        ' controls show the data as it was before those corrections until the tables are filled
        ' again.
        Me.PHOTO_GALLERYTableAdapter.Fill(Me.Food_cost_xlDataSet.PHOTO_GALLERY)
        Me.Food_guideTableAdapter.Fill(Me.Food_cost_xlDataSet.food_guide)
        Me.ArticleTableAdapter.Fill(Me.Food_cost_xlDataSet.article)

        Me.NotebookTableAdapter.Fill(Me.Food_cost_xlDataSet.notebook)
        Me.Menu_segmentTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_segment)
        Me.ContactTableAdapter.Fill(Me.Food_cost_xlDataSet.contact)
        Me.Contact_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.contact_category)
        Me.Measurement_unitTableAdapter.Fill(Me.Food_cost_xlDataSet.measurement_unit)
        Me.SupplierTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier)
        Me.Supplier_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.supplier_category)
        Me.MaterialTableAdapter.Fill(Me.Food_cost_xlDataSet.material)
        Me.Material_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.material_category)
        Me.RecipeTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe)
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
        Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)

        authenticate()

        Try
            ' Fills the printout table for one fixed menu code and redraws the report; any failure
            ' leaves the viewer as it was.
            Me.menu_printoutTableAdapter.Fill(Me.Food_cost_xlDataSet.menu_printout, "D64DF784-0B67-422A-A40A-899D08A44496")
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        Catch ex As Exception

        End Try


        Dim previous_version_read As String = ""

        Dim encryptedValue As String = ""
        Dim encryptedValue_reason As String = ""
        Dim encryptedValue_mail As String = ""

        Dim encryptedValue_checked As String = ""
        Dim encryptedValue_gift_reason As String = ""
        Dim encryptedValue_gift_mail As String = ""

        'reading codes from txt files

        Try

            ' The file in the working directory holds groups of three lines: a code, a reason and
            ' a contact value. A missing file or a group cut short throws straight to the Catch
            ' below, which also skips the gift check.
            FileOpen(11, System.Environment.CurrentDirectory & "\bncodes.kmn", OpenMode.Input)

            Do While Not EOF(11)

                encryptedValue = LineInput(11)
                encryptedValue_reason = LineInput(11)
                encryptedValue_mail = LineInput(11)

                ' Placeholder so that Trim does not run on Nothing when user_data was empty.
                If boxcode Is Nothing Then boxcode = "$$$$$$$$$$$$$$"

                ' A match exits with that group's reason still set, and each non-match overwrites
                ' the reason with xxx. After the loop the reason is xxx unless the current code
                ' was found; an empty file leaves it as the empty string, which also takes the
                ' locked branch.
                If encryptedValue.Trim = boxcode.Trim Then
                    Exit Do
                Else
                    encryptedValue_reason = "xxx"
                End If

            Loop

            FileClose(11)

            If Not encryptedValue_reason = "xxx" Then

                ' Disables the main tabs for the rest of the session.
                TabControl1.Enabled = False

                MsgBox("Ο κωδικός σας έχει απενεργοποιηθεί! Ο λόγος είναι : " & vbCrLf & vbCrLf & encryptedValue_reason & vbCrLf & vbCrLf & "Παρακαλούμε επικοινωνήστε μαζί μας για περισσότερα στο 6900000000 ή στο info@shop.example", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου!")

                Label160.Text = boxcode & " ( ΚΛΕΙΔΩΜΕΝΟ ) | " & major & "." & minor & "." & maint & "." & revision

                Dim currentbody As String = ""

                ' The notification body carries the label text with the locked marker and the
                ' reason read from the file.
                currentbody = currentbody & "Κοστολόγιο με...Νου - 1η χρήση κλειδωμένου κωδικού, " & vbCrLf
                currentbody = currentbody & "Αντίγραφο με κλειδωμένο κωδικό άνοιξε!" & vbCrLf
                currentbody = currentbody & vbCrLf
                currentbody = currentbody & "Πληροφορίες αντιγράφου : " & Label160.Text & vbCrLf
                currentbody = currentbody & vbCrLf
                currentbody = currentbody & "Κλειδωμένο γιατί : " & encryptedValue_reason & vbCrLf

                Try
                    SendAnEmail("info@shop.example", "owner@mail.example", "Κοστολόγιο με...Νου - Χρήση κλειδωμένου κωδικού", currentbody)
                Catch ex As Exception
                    'in case the e-mail could not be sent, nothing happens
                End Try

                com.CommandText = "delete from user_data"
                com.ExecuteNonQuery()

            End If

            Dim gift_readreason As String = ""
            Dim gift_readmail As String = ""

            ' Uses the same three-line layout as the lock list, but each line is passed through
            ' Decrypt before comparing.
            FileOpen(12, System.Environment.CurrentDirectory & "\cklist.kmn", OpenMode.Input)

            Do While Not EOF(12)

                encryptedValue_checked = Decrypt(LineInput(12))
                encryptedValue_gift_reason = Decrypt(LineInput(12))
                encryptedValue_gift_mail = Decrypt(LineInput(12))

                If boxcode Is Nothing Then boxcode = "$$$$$$$$$$$$$$"

                ' Same matching rule as the lock list: xxx after the loop means the code was not
                ' found.
                If encryptedValue_checked.Trim = boxcode.Trim Then
                    Exit Do
                Else
                    encryptedValue_gift_reason = "xxx"
                End If

            Loop

            FileClose(12)


            If Not encryptedValue_gift_reason = "xxx" Then

                Label172.Visible = True
                Panel81.Visible = True

                Label172.Text = "Το αντίγραφο είναι δώρο από την " & encryptedValue_gift_reason & ", αν το έχετε αγοράσει παρακαλούμε κάντε κλικ εδώ..."
                Label160.Text = boxcode & " ( ΔΩΡΟ! ) | " & major & "." & minor & "." & maint & "." & revision
                ' Stores the gift reason and contact value in form-level fields.
                box_reason = encryptedValue_gift_reason
                box_mail = encryptedValue_gift_mail

                melsanix_logo.Visible = False
                formaxits_present_logo.Visible = False


                If gift_readreason.Contains("melsaNix") Then
                    melsanix_logo.Visible = True
                Else
                    melsanix_logo.Visible = False
                End If

                ' Each partner logo is shown only when the gift reason text contains that logo's
                ' marker string.
                If encryptedValue_gift_reason.Contains("Caltetor.iTS") Then
                    formaxits_present_logo.Visible = True
                Else
                    formaxits_present_logo.Visible = False
                End If

                If encryptedValue_gift_reason.Contains("Original") Then
                    original_sin_logo.Visible = True
                Else
                    original_sin_logo.Visible = False
                End If

            Else
                ' Hides the gift notice when the code is not on the list.
                Label172.Visible = False
                Panel81.Visible = False
            End If


        Catch ex As Exception

        End Try

        ' Replaces NULL nutrition values and NULL material costs with 0 on each load that reaches
        ' this point. These statements are outside any Try, so a failure here ends the load
        ' handler.
        com.CommandText = "update ingredient set NUTR_Calories = 0 where NUTR_Calories is null"
        com.ExecuteNonQuery()

        com.CommandText = "update ingredient set NUTR_Proteins = 0 where NUTR_Proteins is null"
        com.ExecuteNonQuery()

        com.CommandText = "update ingredient set NUTR_Hydrades = 0 where NUTR_Hydrades is null"
        com.ExecuteNonQuery()

        com.CommandText = "update ingredient set NUTR_Fat = 0 where NUTR_Fat is null"
        com.ExecuteNonQuery()


        com.CommandText = "update material set unit_cost = 0 where unit_cost is null"
        com.ExecuteNonQuery()

        ' Each fixed-code correction sits in its own Try, so one failing statement does not stop
        ' the rest; a delete of a row that is already gone simply affects no rows.
        Try
            com.CommandText = "update contact set company = 'Νίκος Δημητρίου' where code = '06B4097F-91D7-4B43-BC60-05BCD11BF015';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "update contact set descr = '' where code = '06B4097F-91D7-4B43-BC60-05BCD11BF015';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            com.CommandText = "delete from contact where code = 'EE196637-32FE-468F-939E-77DB4F9AB370';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from supplier where code = 'e2acf205-b2a5-41f5-888f-1d4820343611';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Runs after the delete of the same code, so it changes a row only if that delete left
            ' the row in place.
            com.CommandText = "update supplier set title = 'Seldatia.gr', logo = null, descr = '', website = 'www.shop.example' where code = 'e2acf205-b2a5-41f5-888f-1d4820343611';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from supplier where code = '9f3d6d82-595e-40cf-a66b-68bb28b26cec';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = 'b54dd13a-c351-4018-923a-b0b1b69dade9';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '69fd98c1-1655-4f1d-9a4d-f3a57ec24162';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = 'e515efc6-a5db-4a9f-9dfb-4cab827df40a';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = 'f8f08ce5-1603-4e3c-9cf1-1a35b8e5dd16';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            com.CommandText = "delete from measurement_unit where code = 'f545837f-3046-4da2-9433-50ccae0d6056';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '0d28b978-54f4-42af-a3f5-e3763c3bb958';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '6494e005-1563-4e7a-877a-530c9584b0e7';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = 'f5f545a6-b4b1-452d-abd7-87cd0b900625';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '06b2935b-7644-4d31-8230-328774117ef5';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '435627b0-f9d0-4d0e-b670-9f2335699947';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = 'addc55de-c2d2-47dd-8d0c-9aab4137ea01';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            com.CommandText = "delete from measurement_unit where code = '43a4455b-38fa-4ce0-a426-b0fd7e7d9ab2';"
            com.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        ' Trial users get Button66 and Button67 disabled; every other box code, including NONE,
        ' enables them.
        If boxcode = "TRIAL" Then
            Button66.Enabled = False
            Button67.Enabled = False
        Else
            Button66.Enabled = True
            Button67.Enabled = True
        End If

        ' Passes the zero-padded version digits, for example 02150307.
        download_update(major & minor & maint & revision)
        Panel1.BringToFront()

        Try

            ' Substring runs before the length test because VB's And evaluates both sides. A code
            ' shorter than three characters, or Nothing, throws, and the Catch leaves both panels
            ' as they were. A nine-character code such as 113456789 shows eza_panel in place of
            ' TableLayoutPanel4.
            If boxcode.Substring(0, 3) = "113" And boxcode.Length = 9 Then
                TableLayoutPanel4.Visible = False
                eza_panel.Visible = True
            Else
                TableLayoutPanel4.Visible = True
                eza_panel.Visible = False
            End If

        Catch ex As Exception

        End Try


    End Sub


End Class
