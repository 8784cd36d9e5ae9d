Imports BrateVio.Form1
Imports BrateVio.common
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.CallType
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Warns about every non-sub recipe whose profit margin rounds to zero. It returns nothing, so
    ''' callers use it only for the message.
    ''' </summary>
    Function monitor_zero_profit_oftb()
        Dim result_str As String = ""
        
        ' Fill adds rows to what the table already holds, so it is cleared first. Otherwise titles
        ' from an earlier check would be listed again.
        Me.zero_profits_recs.Clear()
        ' Rounding to 0 places flags margins near zero: 0.4 rounds to 0 and is listed, 0.6 rounds
        ' to 1 and is not. A NULL issub counts as a normal recipe.
        Me.da.SelectCommand.CommandText = "select distinct code, title from recipe where round(profit_margin,0) = 0  and ( issub = 0 or issub is null ) "
        Me.da.Fill(Me.zero_profits_recs)
        For Each row As DataRow In Me.zero_profits_recs.Rows

            result_str = result_str + row.Item(1).ToString + ", "


        Next

        ' The sentinel removes the trailing separator: "A, B, " plus "###" becomes "A, B". With no
        ' rows the text is only "###", which has no ", ###" to remove, so the check below strips
        ' it and finds nothing to show.
        result_str = result_str + "###"
        result_str = result_str.Replace(", ###", "")
        If result_str.Trim.Replace("###", "") <> "" Then
            ' Every comma becomes two line breaks, putting each title in its own paragraph. A
            ' comma inside a title splits that title too.
            MsgBox("ΠΡΟΣΟΧΗ! Μετά τις αλλαγές που κάνατε, οι παρακάτω συνταγές παρουσιάζουν ποσοστό κέρδους μηδέν (0). Παρακαλώ ελέγξτε τες : " + result_str.Replace(",", vbCrLf + vbCrLf), MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νου!")
        End If
    End Function


    ''' <summary>
    ''' Checks for and installs a ClickOnce update, showing the update location and available
    ''' version in message boxes first. Outside a ClickOnce install it only shows a notice. A
    ''' required update skips the question, and a successful install restarts the application.
    ''' </summary>
    Private Sub InstallUpdateSyncWithInfo()
        ' check for ClickOnce deployment. 
        ' Reading information about application deployment is only valid if running the 
        ' application is installed via ClickOnce.
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing
        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            MsgBox(ad.UpdateLocation.ToString)
            Try
                ' check for updates, with version info
                info = ad.CheckForDetailedUpdate()
                MsgBox(info.AvailableVersion.ToString)
            Catch dde As System.Deployment.Application.DeploymentDownloadException

                MessageBox.Show("The new version of the application cannot be downloaded at this time. " & vbLf & vbLf & "Please check your network connection, or try again later. Error: " + dde.Message)

                Return
            Catch ioe As InvalidOperationException
                MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " + ioe.Message)
                Return
            End Try

            ' info is read only after a successful check, because both Catch branches above
            ' return.
            If info.UpdateAvailable Then
                Dim doUpdate As Boolean = True

                If Not info.IsUpdateRequired Then
                    Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                    If Not (System.Windows.Forms.DialogResult.OK = dr) Then
                        doUpdate = False
                    End If
                Else
                    ' Display a message that the app MUST reboot.

                    MessageBox.Show("This application has detected a mandatory update from your current " & _
                        "version to version " + info.MinimumRequiredVersion.ToString() + ". The application will now install the update and restart.", "Update Available", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                If doUpdate Then
                    Try
                        ad.Update()
                        MessageBox.Show("The application has been upgraded, and will now restart.")
                        Application.Restart()
                    Catch dde As System.Deployment.Application.DeploymentDownloadException
                        MessageBox.Show("Cannot install the latest version of the application. " & vbLf & vbLf & "Please check your network connection, or try again later.")

                        Return

                    End Try
                End If
            End If
        Else
            MsgBox("NO NETWORK DEPLOYED")
        End If
    End Sub

    ''' <summary>
    ''' Reads a whole file into a byte array. Integer.Parse works on the Long's text, so a file
    ''' larger than Integer.MaxValue bytes throws OverflowException. Closing the BinaryReader also
    ''' closes the FileStream.
    ''' </summary>
    Function readfile(ByVal spath As String) As Byte()

        Dim binreader As System.IO.BinaryReader
        Dim file As New System.IO.FileInfo(spath)
        Dim fs As System.IO.FileStream
        Dim flength As Long
        flength = file.Length
        fs = New System.IO.FileStream(spath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        binreader = New System.IO.BinaryReader(fs)
        readfile = binreader.ReadBytes(Integer.Parse(flength))
        binreader.Close()
    End Function

    ''' <summary>
    ''' Reads the activation row from user_data and sets the window to activated, not-activated or
    ''' trial. If the stored code does not match this machine, the row is deleted and the activation
    ''' page is shown.
    ''' </summary>
    Function authenticate()

        Dim decrypted As String = "NONE"
        Dim dbserial As String = "NONE"
        Dim dbfullcode As String = "NONE"

        Try

            com.CommandText = "select count(*) from user_data"
            If com.ExecuteScalar > 0 Then
                Try
                    ' ExecuteScalar returns the first column of the first row only, which is why
                    ' Button6_Click keeps user_data at one row. A failed read turns the value into
                    ' "-".
                    com.CommandText = "select fullcode from user_data"
                    dbfullcode = com.ExecuteScalar
                Catch exee As Exception
                    dbfullcode = "-"
                End Try
                Try
                    com.CommandText = "select boxcode from user_data"
                    dbserial = com.ExecuteScalar
                    serialnum = dbserial
                Catch exee As Exception
                    dbserial = "-"
                    serialnum = "-"
                End Try
                ' Every occurrence of the box code is removed from the full code. For a row
                ' written by Button6_Click this leaves the part that came after the dash.
                decrypted = dbfullcode.Replace(dbserial, "")
                Try

                    ' The string is compared with an integer, so VB converts the string to a
                    ' number. A non-numeric remainder throws and reaches the Catch below, which
                    ' shows the failure message.
                    If decrypted = Math.Abs(Environment.MachineName.GetHashCode) Then

                        Me.Text = "Κοστολόγιο με...Νού ® - Ενεργοποιημένο "
                        Panel68.Enabled = False
                        Label100.Text = "Το αντίγραφό σας είναι ενεργοποιημένο!"
                        Button20.Visible = False
                        Panel34.BackColor = Color.DarkGreen

                    ElseIf decrypted = "0000000" Then
                        Label126.Visible = True
                        Me.BringToFront()
                        MsgBox("Το αντίγραφό σας δεν είναι ενεργοποιημένο! Θα πρέπει να το ενεργοποιήσετε για να μπορέσετε να το χρησιμοποιήσετε απρόσκοπτα. Παρακαλούμε ολοκληρώστε την ενεργοποίηση.", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ® - Ενεργοποίηση")
                        Me.TabControl1.SelectedIndex = 10
                        Me.TabControl3.SelectedIndex = 3
                        Bottom_Options_Bar.Enabled = False
                        Button20.Visible = True

                    Else

                        MsgBox("Το λογισμικό σας ενώ έχει ενεργοποιηθεί δεν φαίνεται να συνοδεύεται με τη κατάληλη άδεια! Μπορεί να είστε θύμα πειρατείας λογισμικού! Παρακαλούμε ξανα-ενεργοποιήστε το λογισμικό σας!", MsgBoxStyle.Critical, "Κοστολόγιο με...Νου! - Ενεργοποίηση")
                        ' Any other remainder deletes the row, so the next call falls into the
                        ' empty-table branch further down.
                        com.CommandText = "Delete from user_data"
                        com.ExecuteNonQuery()
                        Me.TabControl1.SelectedIndex = 10
                        Me.TabControl3.SelectedIndex = 3
                        Bottom_Options_Bar.Enabled = False
                        Button20.Visible = True


                    End If


                    ' This runs after whichever branch above ran. A "TRIAL" box code re-enables
                    ' Panel68 and switches the title, colour and notice to the trial look, even
                    ' after the activated branch disabled it.
                    If dbserial = "TRIAL" Then
                        Panel68.Enabled = True
                        Me.Text = "Κοστολόγιο με...Νού - Δοκιμαστική έκδοση 30 ημερών "
                        Panel34.BackColor = Color.Orange
                        front_trial_notice.Visible = True
                        Label100.Text = "Κοστολόγιο με...Νού - Δοκιμαστική έκδοση 30 ημερών"
                    Else
                        front_trial_notice.Visible = False
                    End If
                Catch ex As Exception
                    MsgBox("Παρουσιάστηκε πρόβλημα κατά τη αυθεντικοποίηση του αντιγράφου σας! " + ex.Message, MsgBoxStyle.OkOnly, "Κοστολόγιο με...Νου! ® - Ενεργοποίηση")
                End Try
            Else
                Label126.Visible = True
                Me.BringToFront()
                MsgBox("Το αντίγραφό σας δεν είναι ενεργοποιημένο! Θα πρέπει να το ενεργοποιήσετε για να μπορέσετε να το χρησιμοποιήσετε απρόσκοπτα. Παρακαλούμε ολοκληρώστε την ενεργοποίηση.", MsgBoxStyle.Information, "Κοστολόγιο με...Νου! ® - Ενεργοποίηση")
                Me.TabControl1.SelectedIndex = 10
                Me.TabControl3.SelectedIndex = 3
                Bottom_Options_Bar.Enabled = False
                Button20.Visible = True
            End If

        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' Duplicates a recipe, with its ingredient and material lines, under a new GUID after one
    ''' confirmation. Nothing in the shown code refreshes the recipe list afterwards.
    ''' </summary>
    Function copy_recipe(ByVal recipe_id As String)
        If MsgBox("Θέλετε νε δημιουργηθεί ένα αντίγραφο της συνταγής σας;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = vbYes Then
            If con.State <> ConnectionState.Open Then con.Open()

            com.Parameters.Clear()
            ' This @recipe_id stays on com for all three selects below and is cleared only at the
            ' end.
            com.Parameters.Add(New SqlCeParameter("recipe_id", recipe_id))
            com.CommandText = "select * from recipe where code = @recipe_id "
            Dim rr As SqlCeDataReader = com.ExecuteReader
            Dim values As String = ""
            ' mcode is both the copy's own code and the code_recipe of every copied line, which
            ' ties the new lines to the new recipe.
            Dim mcode As String = System.Guid.NewGuid.ToString
            ' A second command on the same connection does the inserts while com's reader is still
            ' being read.
            Dim mcom As New SqlCeCommand("", con)
            Dim p_code As New SqlCeParameter("code", mcode)
            Dim p_category As New SqlCeParameter("category", "")
            Dim p_title As New SqlCeParameter("title", "")
            Dim p_FCCode As New SqlCeParameter("FCCode", "")
            Dim p_isSub As New SqlCeParameter("isSub", False)

            Dim p_Descr As New SqlCeParameter("Descr", "")
            Dim p_crDate As New SqlCeParameter("crDate", Date.Now)
            Dim p_Preparation As New SqlCeParameter("Preparation", "")
            Dim p_Portions As New SqlCeParameter("Portions", 1)
            Dim p_Profit_Margin As New SqlCeParameter("Profit_Margin", 1)
            Dim p_PORTION_Extra_Cost As New SqlCeParameter("PORTION_Extra_Cost", 1)
            Dim p_PORTION_Calc_Cost As New SqlCeParameter("PORTION_Calc_Cost", 1)
            Dim p_PORTION_Calories As New SqlCeParameter("PORTION_Calories", 1)
            Dim p_PORTION_Proteins As New SqlCeParameter("PORTION_Proteins", 1)
            Dim p_PORTION_hydrades As New SqlCeParameter("PORTION_hydrades", 1)
            Dim p_PORTION_FAT As New SqlCeParameter("PORTION_FAT", 1)
            Dim p_Video_url As New SqlCeParameter("Video_url", "")
            Dim p_Sell_price As New SqlCeParameter("Sell_price", 1)
            Dim p_FCCode2 As New SqlCeParameter("FCCode2", "")
            Dim p_total_grams As New SqlCeParameter("total_grams", 1)
            Dim p_Pic As New SqlCeParameter("Pic", 1)
            mcom.Parameters.Clear()
            mcom.Parameters.Add(p_code)
            mcom.Parameters.Add(p_category)
            mcom.Parameters.Add(p_title)
            mcom.Parameters.Add(p_FCCode)
            mcom.Parameters.Add(p_isSub)

            mcom.Parameters.Add(p_Descr)
            mcom.Parameters.Add(p_crDate)
            mcom.Parameters.Add(p_Preparation)
            mcom.Parameters.Add(p_Portions)
            mcom.Parameters.Add(p_Profit_Margin)
            mcom.Parameters.Add(p_PORTION_Extra_Cost)
            mcom.Parameters.Add(p_PORTION_Calc_Cost)
            mcom.Parameters.Add(p_PORTION_Calories)
            mcom.Parameters.Add(p_PORTION_Proteins)
            mcom.Parameters.Add(p_PORTION_hydrades)
            mcom.Parameters.Add(p_PORTION_FAT)
            mcom.Parameters.Add(p_Video_url)
            mcom.Parameters.Add(p_Sell_price)
            mcom.Parameters.Add(p_FCCode2)
            mcom.Parameters.Add(p_total_grams)
            mcom.Parameters.Add(p_Pic)


            mcom.CommandText = "insert into recipe (code,category,title,FCCode,isSub,Descr,crDate,Preparation,Portions,Profit_Margin,PORTION_Extra_Cost,PORTION_Calc_Cost,PORTION_Calories,PORTION_Proteins,PORTION_hydrades,PORTION_FAT,Video_url,Sell_price,FCCode2,total_grams,Pic) values (@code,@category,@title,@FCCode,@isSub,@Descr,@crDate,@Preparation,@Portions,@Profit_Margin,@PORTION_Extra_Cost,@PORTION_Calc_Cost,@PORTION_Calories,@PORTION_Proteins,@PORTION_hydrades,@PORTION_FAT,@Video_url,@Sell_price,@FCCode2,@total_grams,@Pic)"
            ' The parameters are built once and their values are overwritten on each row. The
            ' title gets a copy suffix, crDate becomes now, and every other column is copied as
            ' read.
            While rr.Read
                p_code.Value = mcode
                p_category.Value = rr.Item("category").ToString
                p_title.Value = rr.Item("title").ToString + " - Αντίγραφο "

                p_FCCode.Value = rr.Item("FCCode").ToString
                p_isSub.Value = rr.Item("isSub")

                p_Descr.Value = rr.Item("Descr").ToString
                p_crDate.Value = Date.Now
                p_Preparation.Value = rr.Item("Preparation").ToString
                p_Portions.Value = rr.Item("Portions")
                p_Profit_Margin.Value = rr.Item("Profit_Margin")
                p_PORTION_Extra_Cost.Value = rr.Item("PORTION_Extra_Cost")
                p_PORTION_Calc_Cost.Value = rr.Item("PORTION_Calc_Cost")
                p_PORTION_Calories.Value = rr.Item("PORTION_Calories")
                p_PORTION_Proteins.Value = rr.Item("PORTION_Proteins")
                p_PORTION_hydrades.Value = rr.Item("PORTION_hydrades")
                p_PORTION_FAT.Value = rr.Item("PORTION_FAT")
                p_Video_url.Value = rr.Item("Video_url")
                p_Sell_price.Value = rr.Item("Sell_price")
                p_FCCode2.Value = rr.Item("FCCode2")
                p_total_grams.Value = rr.Item("total_grams")
                p_Pic.Value = rr.Item("Pic")


                mcom.ExecuteNonQuery()
            End While
            rr.Close()


            'INSERT RECIPE INGREDIENTS

            Dim p_code_ri As New SqlCeParameter("code", System.Guid.NewGuid.ToString)
            Dim p_code_recipe_ri As New SqlCeParameter("code_recipe", "")
            Dim p_code_ingredient As New SqlCeParameter("code_ingredient", "")
            Dim p_code_unit As New SqlCeParameter("code_unit", "")
            Dim p_unit_val As New SqlCeParameter("unit_val", 1)
            Dim p_descr_ri As New SqlCeParameter("descr", "")
            Dim p_list_order As New SqlCeParameter("list_order", 1)
            com.CommandText = "select * from recipe_ingredients where code_recipe = @recipe_id"
            rr = com.ExecuteReader

            mcom.Parameters.Clear()
            mcom.Parameters.Add(p_code_ri)
            mcom.Parameters.Add(p_code_recipe_ri)
            mcom.Parameters.Add(p_code_ingredient)
            mcom.Parameters.Add(p_code_unit)
            mcom.Parameters.Add(p_unit_val)
            mcom.Parameters.Add(p_descr_ri)
            mcom.Parameters.Add(p_list_order)

            mcom.CommandText = "insert into recipe_ingredients (code,code_recipe,code_ingredient,code_unit,unit_val,descr,list_order) values (@code,@code_recipe,@code_ingredient,@code_unit,@unit_val,@descr,@list_order)"
            While rr.Read
                ' Each copied line gets a fresh GUID of its own, while code_recipe points to
                ' mcode. The materials loop below works the same way.
                p_code_ri.Value = System.Guid.NewGuid.ToString
                p_code_recipe_ri.Value = mcode
                p_code_ingredient.Value = rr.Item("code_ingredient")
                p_code_unit.Value = rr.Item("code_unit")
                p_unit_val.Value = rr.Item("unit_val")
                p_descr_ri.Value = rr.Item("descr")
                p_list_order.Value = rr.Item("list_order")


                mcom.ExecuteNonQuery()
            End While
            rr.Close()

            'INSERT MATERIALS 
            Dim p_code_rm As New SqlCeParameter("code", System.Guid.NewGuid.ToString)
            Dim p_code_recipe_rm As New SqlCeParameter("code_recipe", "")
            Dim p_code_material As New SqlCeParameter("code_material", "")
            Dim p_PORTION_quantity As New SqlCeParameter("PORTION_quantity", "")

            Dim p_descr_rm As New SqlCeParameter("descr", "")
            Dim p_list_order_rm As New SqlCeParameter("list_order", 1)


            com.CommandText = "select * from recipe_materials where code_recipe = @recipe_id"
            rr = com.ExecuteReader
            mcom.Parameters.Clear()

            mcom.Parameters.Add(p_code_rm)
            mcom.Parameters.Add(p_code_recipe_rm)
            mcom.Parameters.Add(p_code_material)
            mcom.Parameters.Add(p_PORTION_quantity)
            mcom.Parameters.Add(p_descr_rm)
            mcom.Parameters.Add(p_list_order_rm)

            mcom.CommandText = "insert into recipe_materials (code,code_recipe,code_material,PORTION_quantity,descr,list_order) values (@code,@code_recipe,@code_material,@PORTION_quantity,@descr,@list_order)"
            While rr.Read
                p_code_rm.Value = System.Guid.NewGuid.ToString
                p_code_recipe_rm.Value = mcode
                p_code_material.Value = rr.Item("code_material")
                p_PORTION_quantity.Value = rr.Item("PORTION_quantity")

                p_descr_rm.Value = rr.Item("descr")
                p_list_order_rm.Value = rr.Item("list_order")


                mcom.ExecuteNonQuery()
            End While
            rr.Close()
            com.Parameters.Clear()

            MsgBox("Η αντιγραφή της συνταγής ολοκληρώθηκε! Πατήστε 'Ανανέωση πληροφοριών' στη λίστα των συνταγών σας για να τη δείτε!", MsgBoxStyle.Information, "Κοστολόγιο με...Νού!")
        End If
    End Function

    ''' <summary>
    ''' Sends one message through the SMTP client on port 25 with network credentials. Only
    ''' FormatException and SmtpException are caught and shown; any other exception reaches the
    ''' caller.
    ''' </summary>
    Sub SendAnEmail(ByVal MsgFrom As String, ByVal MsgTo As String, ByVal MsgSubject As String, ByVal MsgBody As String)
        Try
            Dim MyMailMessage As _
                          New System.Net.Mail.MailMessage(MsgFrom, MsgTo, _
                                                        MsgSubject, MsgBody)

            ' Create a SmtpClient pointing
            ' to the SMTP server
            Dim SmtpMail As _
            New System.Net.Mail.SmtpClient("mail.recipe-costing.example")
            SmtpMail.Credentials = New _
            System.Net.NetworkCredential("info@recipe-costing.example", Decrypt(""))
            ' As we have chosen authentication when sending mail,
            ' we have to provide the credentials of the email address
            ' being used to send the email through
            SmtpMail.Host = Decrypt("")


            SmtpMail.Port = 25
            SmtpMail.Send(MyMailMessage)

            MyMailMessage.Dispose()

        Catch FX As System.FormatException


            MessageBox.Show(FX.Message + " :Format Exception")


        Catch SMTPX As System.Net.Mail.SmtpException


            MessageBox.Show(SMTPX.Message + " :SMTP Exception")

        End Try


    End Sub

    ''' <summary>
    ''' Categories are filled before their items, the same order the refresh icons use.
    ''' refresh_recipes does likewise for recipes.
    ''' </summary>
    Function refresh_ingredients()
        Me.Ingredient_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient_category)
        Me.IngredientTableAdapter.Fill(Me.Food_cost_xlDataSet.ingredient)
    End Function

    Function refresh_recipes()
        Me.Recipe_categoryTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe_category)
        Me.RecipeTableAdapter.Fill(Me.Food_cost_xlDataSet.recipe)
    End Function

    Private Sub Bottom_Options_Bar_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bottom_Options_Bar.MouseEnter
    End Sub

    Private Sub Bottom_Options_Bar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bottom_Options_Bar.MouseLeave
    End Sub

    ''' <summary>
    ''' Updates the clock on every tick. Only a tick that lands in second 0 of minute 0 or 30 saves:
    ''' 14:30:00 saves, 14:30:01 and 14:31:00 do not.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Clock_Label.Text = Date.Now.ToLongDateString + " , " + Date.Now.ToLongTimeString
        If Date.Now.Minute Mod 30 = 0 And Date.Now.Second = 0 Then

            ' Validate commits pending control edits to the dataset before UpdateAll writes all
            ' changed tables back.
            Me.Validate()
            Me.TableAdapterManager.UpdateAll(Me.Food_cost_xlDataSet)

            NotifyIcon1.BalloonTipTitle = "Κοστολόγιο με...Νου! ® - Αυτόματη αποθήκευση..."
            NotifyIcon1.BalloonTipText = "Το Κοστολόγιο με...Νού ® αποθήκευσε τα δεδομένα σας αυτόματα για λόγους ασφάλειας! Αυτό θα συμβαίνει κάθε 30 λεπτά εργασίας σας!"

            NotifyIcon1.ShowBalloonTip(5000)
            ' autosave_balloon is true only during the tick that saved and goes back to false on
            ' the next one.
            autosave_balloon = True
        Else
            autosave_balloon = False

        End If

        If Date.Now.Minute Mod 30 = 0 And Date.Now.Second = 0 Then
            Clock_Label.Text = "Αυτόματη αποθήκευση..."

            Dim destinationFile As String
            Dim sourceFile As String

            ' Each half hour the same Documents file is overwritten. Outside a ClickOnce install
            ' CurrentDeployment throws, and that error, like any copy failure, is ignored.
            destinationFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\KMN_AutoBackup.kmn"
            Try
                sourceFile = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\food_cost_xl.sdf"
                System.IO.File.Copy(sourceFile, destinationFile, True)
            Catch ex As Exception

            End Try
        End If
        ' While Label156 is visible with text other than the "no update" text, its colours change
        ' on even and odd seconds, and its panel is widened to 146.
        If Label156.Visible = True And Label156.Text <> "| Χωρίς update..." Then
            If Date.Now.Second Mod 2 = 0 Then
                Label156.ForeColor = Color.White
                Label156.ForeColor = Color.Transparent
            Else
                Label156.BackColor = Color.DarkGreen
                Label156.ForeColor = Color.White
            End If
            Panel52.Width = 146
            Label156.Dock = DockStyle.Fill
        End If

    End Sub

    Private Sub Panel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter
    End Sub

    Private Sub More_Options_Panel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles More_Options_Panel.MouseEnter
    End Sub

    Private Sub More_Options_Panel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles More_Options_Panel.MouseLeave
        ' Hides the panel unless the pointer, taken in Form1 client coordinates, falls inside the
        ' panel's ClientRectangle.
        If More_Options_Panel.ClientRectangle.Contains(Me.PointToClient(MousePosition)) Then
        Else
            More_Options_Panel.Visible = False
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) _
        Handles Me.FormClosing

        Me.Ing_used_inTableAdapter.Fill(Me.Food_cost_xlDataSet.ing_used_in, "######")

        ' Answering No cancels the close before anything else happens.
        If MsgBox("Θέλετε να κλείσετε το Κοστολόγιο με...Νού;", MsgBoxStyle.YesNo, "Κοστολόγιο με...Νού!") = MsgBoxResult.No Then
            e.Cancel = True
            Exit Sub
        Else
            Dim message As String = ""
            ' Form1 is itself one of the open forms, so a count above one means another window is
            ' open. The close is then cancelled and the titles of the other windows are listed.
            If Application.OpenForms.Count > 1 Then
                e.Cancel = True

                For Each openForm As Form In Application.OpenForms
                    If openForm.Name <> "Form1" Then

                        message = message + " - " + openForm.Text + vbCrLf
                    End If
                Next
                MsgBox("Παρακαλούμε κλείστε όλα τα ανοικτά παράθυρα του Κοστολογίου με...Νού πρώτα!" + vbCrLf + vbCrLf + "Ανοικτά παράθυρα : " + vbCrLf + message, MsgBoxStyle.Exclamation, "Κοστολόγιο με...Νού!")

            Else
                ' The connection is closed only when the form is really closing, so the file
                ' copies below can read the database.
                con.Close()
            End If

                Dim destinationFile As String
                Dim sourceFile As String

                ' These copies run in both branches, including when the close was cancelled for
                ' open windows. Each overwrites the same file in Documents and in the roaming
                ' application-data folder, and errors are ignored.
                destinationFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\KMN_AutoBackup.kmn"
                Try
                    sourceFile = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\food_cost_xl.sdf"
                    System.IO.File.Copy(sourceFile, destinationFile, True)
                Catch ex As Exception

                End Try

                destinationFile = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\KMN_AutoBackup.kmn"
                Try
                    sourceFile = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory + "\food_cost_xl.sdf"
                    System.IO.File.Copy(sourceFile, destinationFile, True)
                Catch ex As Exception
                End Try


        End If
    End Sub

    ''' <summary>
    ''' When the form regains focus it reloads menus on page 1, or moves DataRepeater1 back to
    ''' sel_rec_cat_idx on page 2. Errors are ignored.
    ''' </summary>
    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Me.GotFocus
        Try


            If TabControl1.SelectedIndex = 1 Then
                Me.MenuTableAdapter.Fill(Me.Food_cost_xlDataSet.menu)
            End If
            If TabControl1.SelectedIndex = 2 Then
                DataRepeater1.CurrentItemIndex = sel_rec_cat_idx
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub Form1_HandleCreated(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Me.HandleCreated
    End Sub

    Private Sub Form1_Leave(ByVal sender As Object, ByVal e As EventArgs) _
        Handles Me.Leave
    End Sub

End Class
