Imports System.IO
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Text

''' <summary>
''' Main form. It collects the source and target folders, sorts photos on a BackgroundWorker, and
''' lists copied and unsortable files in two list boxes.
''' </summary>
Public Class PhotoOrganizerPro
    ' ziskání externích prostředků (překlady)
    Public rm As Resources.ResourceManager
    ''' <summary>
    ''' Picks the resource set on every call from the current Language setting. Any other value
    ''' leaves rm as an earlier call set it.
    ''' </summary>
    Function ziskatPreklad(strValue As String)
        ' Vybere, který .resx soubor má kód použít
        Select Case My.Settings.Language
            Case "cs"
                rm = My.Resources.AppStrings.ResourceManager
            Case "en"
                rm = My.Resources.AppStringsBritish.ResourceManager
        End Select

        ' ziskani prekladu
        Return rm.GetString(strValue)
    End Function

    Function ziskatNazevJazyka(zkratka As String)
        Select Case zkratka
            Case "cs"
                Return "Čeština"
            Case "en"
                Return "English"
            Case ""
                Return "<none>"
            Case Else
                Return "<ERROR>"
        End Select
    End Function

    Function ziskatZkratkuJazyka(nazev As String)
        Select Case nazev
            Case "Čeština"
                Return "cs"
            Case "English"
                Return "en"
            Case "<none>"
                Return ""
            Case Else
                ' Unknown names show an error and the function returns Nothing.
                MsgBox("Error in function ziskatZkratkuJazyka!", MsgBoxStyle.Critical)
        End Select
    End Function

    Function jazyk(jazykZkratka)
        ' Zmena textu v kontextove nabidce
        Me.VybratSlozkuSfotkamiBtn.Text = ziskatPreklad("VybratSlozkuSfotkamiBtn")
        Me.VybratCilovouSlozkuBtn.Text = ziskatPreklad("VybratCilovouSlozkuBtn")
        Me.RoztriditFotkyBtn.Text = ziskatPreklad("RoztriditFotkyBtn")
        Me.TextBoxVybratSlozkuSfotkami.Text = ziskatPreklad("TextBoxVybratSlozkuSfotkami")
        Me.TextBoxVybratCilovouSlozku.Text = ziskatPreklad("TextBoxVybratCilovouSlozku")
        Me.TextBoxInfo.Text = ziskatPreklad("TextBoxInfo")
        Me.SlozkaSfotkamiDialog.Description = ziskatPreklad("SlozkaSfotkamiDialog")
        Me.CilovaSlozkaDialog.Description = ziskatPreklad("CilovaSlozkaDialog")
        Me.InfoAnastaveniMenuItem.Text = ziskatPreklad("InfoAnastaveniMenuItem")
        Me.VycistitTextovaPoleMenuItem.Text = ziskatPreklad("VycistitTextovaPoleMenuItem")

        ' Zmena textu v okne Informace a Nastaveni
        info.Text = String.Format(ziskatPreklad("infoLabel1"), My.Application.Info.Title)
        info.text1.Text = ziskatPreklad("infoLabel2")
        info.text2.Text = ziskatPreklad("infoLabel3")
        info.text3.Text = String.Format(ziskatPreklad("infoLabel4"), My.Application.Info.Version.ToString)
        info.text4.Text = String.Format(ziskatPreklad("infoLabel5"), My.Application.Info.CompanyName)
        info.text6.Text = ziskatPreklad("infoLabel6")
        info.jazykNastavitBtn.Text = ziskatPreklad("infoLabel7")
        info.chTriditPodslozky.Text = ziskatPreklad("infoLabel8")
        info.text9.Text = ziskatPreklad("infoLabel9")
        info.NumericMonthsRadio.Text = ziskatPreklad("infoLabel10")
        info.SystemLanguageRadio.Text = ziskatPreklad("infoLabel11")
        info.ProgramLanguageRadio.Text = ziskatPreklad("infoLabel12")
        info.text7.Text = ziskatPreklad("infoLabel13")
        info.chDuplicates.Text = ziskatPreklad("infoLabel14")
        info.nazevSouboruNabidka.Items.Clear()
        ' Item order must match the FileName setting values 1 to 6 used in TriditSoubor, since the
        ' selected index is set to FileName minus 1.
        info.nazevSouboruNabidka.Items.Insert(0, ziskatPreklad("infoDropDownItem1"))
        info.nazevSouboruNabidka.Items.Insert(1, ziskatPreklad("infoDropDownItem2"))
        info.nazevSouboruNabidka.Items.Insert(2, ziskatPreklad("infoDropDownItem3"))
        info.nazevSouboruNabidka.Items.Insert(3, ziskatPreklad("infoDropDownItem4"))
        info.nazevSouboruNabidka.Items.Insert(4, ziskatPreklad("infoDropDownItem5"))
        info.nazevSouboruNabidka.Items.Insert(5, ziskatPreklad("infoDropDownItem6"))

        ' Vyber spravneho nazvu souboru
        info.nazevSouboruNabidka.SelectedIndex = My.Settings.FileName - 1
    End Function

    Private Function DatumVyfoceni(soubor As String) As String()

    End Function

    ' Hlavni funkce na roztrizeni obrazku
    Private roztrideneSouboryHash As List(Of String) = New List(Of String)
    Dim celkem As Integer
    Dim neroztrizeno As Integer
    Dim uspesne As Integer
    Private Sub RoztriditFotky_Click(sender As Object, e As EventArgs) Handles RoztriditFotkyBtn.Click
        Dim mistoSfotkami As String = TextBoxVybratSlozkuSfotkami.Text   ' Slozka ve ktere se nachazi fotky
        ' Emptiness is judged by the dialogs' SelectedPath because the text boxes hold placeholder
        ' text until a folder is picked. Existence is then checked on the text box paths.
        Dim mistoPresun As String = TextBoxVybratCilovouSlozku.Text  ' Cilova slozka

        ' Kontrola, zda existuji obe vybrane slozky
        If SlozkaSfotkamiDialog.SelectedPath = "" And CilovaSlozkaDialog.SelectedPath = "" Then
            MsgBox(ziskatPreklad("msgboxUpozorneni1"), MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf SlozkaSfotkamiDialog.SelectedPath = "" Then
            MsgBox(ziskatPreklad("msgboxUpozorneni2"), MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf CilovaSlozkaDialog.SelectedPath = "" Then
            MsgBox(ziskatPreklad("msgboxUpozorneni3"), MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf My.Computer.FileSystem.DirectoryExists(mistoSfotkami) = False And My.Computer.FileSystem.DirectoryExists(mistoPresun) = False Then
            MsgBox(ziskatPreklad("msgboxChyba1"), MsgBoxStyle.Critical)
            Exit Sub
        ElseIf My.Computer.FileSystem.DirectoryExists(mistoSfotkami) = False Then
            MsgBox(ziskatPreklad("msgboxChyba2"), MsgBoxStyle.Critical)
            Exit Sub
        ElseIf My.Computer.FileSystem.DirectoryExists(mistoPresun) = False Then
            MsgBox(ziskatPreklad("msgboxChyba3"), MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Vyčistí jenom pole
        Me.SeznamRoztridenych.Items.Clear()
        Me.NelzeRoztridit.Items.Clear()

        ' Zakázání všech tlačítek aka. spuštění triditní funkce
        Me.RoztriditFotkyBtn.Enabled = False
        ' These controls set the naming and month style that TriditSoubor reads for every file, so
        ' they stay locked until RunWorkerCompleted re-enables them. Disabling the button also
        ' keeps RunWorkerAsync from being called while the worker is busy, which would throw.
        info.nazevSouboruNabidka.Enabled = False
        info.NumericMonthsRadio.Enabled = False
        info.SystemLanguageRadio.Enabled = False
        info.ProgramLanguageRadio.Enabled = False
        ' The worker adds to both lists, which the menu item and the language switch clear.
        Me.VycistitTextovaPoleMenuItem.Enabled = False
        info.jazykNastavitBtn.Enabled = False

        ' Nulují pole se všemi již roztříděnými soubory
        Me.roztrideneSouboryHash = New List(Of String)

        ' Spustí background worker
        BackgroundWorker.RunWorkerAsync()
    End Sub

    ' Vybrat si složku se fotkami, které se mají roztřídit
    Private Sub VybratSlozkuSfotkami_Click(sender As Object, e As EventArgs) Handles VybratSlozkuSfotkamiBtn.Click
        If (SlozkaSfotkamiDialog.ShowDialog() = DialogResult.OK) Then
            TextBoxVybratSlozkuSfotkami.Text = SlozkaSfotkamiDialog.SelectedPath
            Return
        End If
    End Sub

    ' Vybrat si složku, ve které se rozstřídění fotky uloží
    Private Sub VybratCilovouSlozku_Click(sender As Object, e As EventArgs) Handles VybratCilovouSlozkuBtn.Click
        If (CilovaSlozkaDialog.ShowDialog() = DialogResult.OK) Then
            TextBoxVybratCilovouSlozku.Text = CilovaSlozkaDialog.SelectedPath
            Return
        End If
    End Sub

    Sub TriditSoubor(cilovaSlozka As String, soubor As String)
        ' Získání potřebných údajů ze souboru
        Dim vytvorenoDatum As Integer = 36867
        Dim nazev As String = Path.GetFileNameWithoutExtension(soubor)
        ' Lower-cased, with .jpeg folded into .jpg, so the same picture type always gets the same
        ' extension in the target.
        Dim pripona As String = Path.GetExtension(soubor).ToLower
        If pripona = ".jpeg" Then ' Zajistí, že pokud je u obrázku jako přípona zapsáno .jpeg namísto .jpg, chová se program normálně
            pripona = ".jpg"
        End If

        Try ' Zkusí získat všechny datové informace
            ' Counted before the image is opened, so files that fail still count toward the total.
            ' uspesne is the total minus the rejected ones.
            celkem += 1
            ' New Bitmap throws ArgumentException for files that are not readable images, and
            ' GetPropertyItem throws for images without this property id (a plain Exception under
            ' Mono). Both reach the Catch below, which lists the file as unsortable.
            Using obrazek As Image = New Bitmap(soubor) ' Otevře soubor
                ' Vzor otevírání souborů - https://msdn.microsoft.com/en-us/library/fp82awbk(v=vs.90).aspx

                ' Získá datum focení a vytvoření souboru
                Dim Date1 As String = System.Text.Encoding.ASCII.GetString(obrazek.GetPropertyItem(vytvorenoDatum).Value)

                If Date1 Is Nothing Then
                    NelzeRoztridit.Items.Add(ziskatPreklad("UpozorneniZprava1") & soubor)
                    Exit Sub
                End If

                ' Turns "YYYY:MM:DD hh:mm:ss" into six colon-separated parts, so the split below
                ' gives year, month, day, hours, minutes and seconds at indexes 0 to 5 whichever
                ' separator the writer used.
                Date1 = Date1.Replace(" ", ":") ' Z nějakého důvodu je na Google Fotky a Windows vytvořené datum ve formátu 1234:12:12 12:12:12, zatímco Adobe ho má jako 1234:12:12:12:12:12. Tato funkce vytvoří z datumu verzi, se kterou se dá lépe pracovat
                Dim aDatum() As String = Date1.Split(":"c) ' Vytvoří z datumu pole

                ' Rozřazení do požadovaných proměnných (rok, měsíc, den, hodiny, minuty, sekundy)
                Dim rokVytvoreni As String = aDatum(0)
                Dim mesicVytvoreni As String = aDatum(1)
                Dim denVytvoreni As String = aDatum(2)
                Dim hodinyVytvoreni As String = aDatum(3)
                Dim minutyVytvoreni As String = aDatum(4)
                ' Only the first two characters are kept because the metadata text can carry
                ' trailing bytes after the seconds.
                Dim sekundyVytvoreni As String = aDatum(5).Substring(0, 2)

                ' Převede číslo měsíce na název
                Dim mesicNazev As String
                Dim mesicVytvoreniSCisly As Integer = Convert.ToInt32(mesicVytvoreni)
                ' 1 keeps the two-digit month number as it appears in the metadata. 2 uses
                ' MonthName in the current culture. 3 reads the translated name from the key
                ' nazevMesice plus the month number without leading zero, so "05" gives
                ' nazevMesice5.
                If My.Settings.MonthsNames = 1 Then
                    mesicNazev = mesicVytvoreni
                ElseIf My.Settings.MonthsNames = 2 Then
                    mesicNazev = MonthName(mesicVytvoreniSCisly, False) ' False tam je kvůli tomu, aby program nepřidával zkratku měsíce
                ElseIf My.Settings.MonthsNames = 3 Then
                    mesicNazev = ziskatPreklad("nazevMesice" & mesicVytvoreniSCisly.ToString)
                Else
                    mesicNazev = MonthName(mesicVytvoreniSCisly, False)
                End If

                ' Vytvoření nového názvu souboru na základě hodnot nastavených v infu
                Dim novyNazev As String
                If My.Settings.FileName = 1 Then
                    novyNazev = nazev
                ElseIf My.Settings.FileName = 2 Then
                    ' Folders are already split by year and month, so names only carry day and
                    ' time. Two photos taken in the same minute of the same day get the same name
                    ' here, and the second is listed as unsortable at the existence check below.
                    novyNazev = denVytvoreni & "-" & hodinyVytvoreni & "-" & minutyVytvoreni
                ElseIf My.Settings.FileName = 3 Then
                    novyNazev = denVytvoreni & "-" & hodinyVytvoreni & "-" & minutyVytvoreni & "-" & sekundyVytvoreni
                ElseIf My.Settings.FileName = 4 Then
                    novyNazev = denVytvoreni & hodinyVytvoreni & minutyVytvoreni & sekundyVytvoreni
                ElseIf My.Settings.FileName = 5 Then
                    ' Running count of files not rejected so far, including this one, since celkem
                    ' was already raised. The 5th file after 1 rejection is named 4.
                    novyNazev = celkem - neroztrizeno
                ElseIf My.Settings.FileName = 6 Then
                    novyNazev = denVytvoreni & "-" & mesicVytvoreni & "-" & rokVytvoreni & " " & hodinyVytvoreni & "-" & minutyVytvoreni & "-" & sekundyVytvoreni
                Else
                    novyNazev = nazev
                End If

                ' Vytvoření složek, neexistují-li
                If My.Computer.FileSystem.DirectoryExists(cilovaSlozka & "\" & rokVytvoreni & "\" & mesicNazev) = False Then
                    My.Computer.FileSystem.CreateDirectory(cilovaSlozka & "\" & rokVytvoreni & "\" & mesicNazev)
                    ' Tipy pro práci s názvi souboru a cestami k souborům či naopak složkám - http://www.vbforums.com/showthread.php?677699-Renaming-Files-and-Folders
                End If

                ' Přesune soubor na novou lokaci
                If System.IO.File.Exists(soubor) Then   ' Zkontroluje, zda soubor stále existuje
                    ' An existing target file of the same name is never overwritten. The file is
                    ' listed as unsortable and counted as such.
                    If System.IO.File.Exists(cilovaSlozka & "\" & rokVytvoreni & "\" & mesicNazev & "\" & novyNazev & pripona) = False Then    ' Zkontroluje, zda již neexistuje soubor se stejným názvem
                        If My.Settings.CopyDuplicates = False Then
                            ' Roztřídí soubor, pokud je nastavení na nekopírování duplikátů
                            Dim fs As New System.IO.FileStream(soubor, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read, 8192)
                            Dim md5 As System.Security.Cryptography.MD5CryptoServiceProvider = New System.Security.Cryptography.MD5CryptoServiceProvider
                            md5.ComputeHash(fs)
                            fs.Close()
                            Dim hash As Byte() = md5.Hash
                            Dim sb As New StringBuilder

                            ' Loop through each byte of the hashed data 
                            ' and format each one as a hexadecimal string. 
                            Dim h As Byte
                            For Each h In hash
                                sb.Append(String.Format("{0:X2}", h))
                            Next h

                            ' Pokud najde hash souboru již v seznamu, přidá ho mezi nepřenesnesené, protože se nejedná o odlišný soubor, pokud najde pouze shodu v názvu, soubor roztřídí
                            If roztrideneSouboryHash.Contains(sb.ToString()) Then
                                ' The hash list is cleared at the start of each run, so duplicates
                                ' are only caught among files copied in this run, not against
                                ' files already in the target folder.
                                Me.NelzeRoztridit.Items.Add(ziskatPreklad("UpozorneniZprava12") & soubor)
                                neroztrizeno += 1
                            Else
                                ' File.Copy leaves the source file in place.
                                System.IO.File.Copy(soubor, cilovaSlozka & "\" & rokVytvoreni & "\" & mesicNazev & "\" & novyNazev & pripona)
                                Me.SeznamRoztridenych.Items.Add(soubor)
                                roztrideneSouboryHash.Add(sb.ToString())
                            End If
                        Else
                            System.IO.File.Copy(soubor, cilovaSlozka & "\" & rokVytvoreni & "\" & mesicNazev & "\" & novyNazev & pripona)
                            Me.SeznamRoztridenych.Items.Add(soubor)
                        End If
                    Else
                        ' V případě, že soubor již s novým názvem existuje, tak přidáme informaci do textboxu
                        Me.NelzeRoztridit.Items.Add(ziskatPreklad("UpozorneniZprava2") & soubor)
                        neroztrizeno += 1 ' Přičte do proměnné, která políčko neroztrideno zvětší, číslo 1
                    End If
                End If
            End Using
        Catch ex As Exception
            NelzeRoztridit.Items.Add(ziskatPreklad("UpozorneniZprava3") & soubor & " (error: " & ex.Message & ")") ' Přidá soubor do seznamu, že ho bylo nemožné roztřídit
            neroztrizeno += 1 ' Přičte do proměnné, která políčko neroztrideno zvětší, číslo 1
        End Try

        ' Recomputed after every file so the info box shows progress during the run.
        uspesne = celkem - neroztrizeno
        TextBoxInfo.Text = ziskatPreklad("UpozorneniZprava5") & uspesne
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, yet reads the text boxes and, through TriditSoubor, writes to
    ''' list boxes. This only works because the form load turns off CheckForIllegalCrossThreadCalls.
    ''' </summary>
    Sub Tridit(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker.DoWork
        Dim mistoSfotkami As String = TextBoxVybratSlozkuSfotkami.Text   ' Slozka ve ktere se nachazi fotky
        Dim mistoPresun As String = TextBoxVybratCilovouSlozku.Text  ' Cilova slozka

        ' Resetování celkového počtu a počtu nesprávně roztříděných souborů na nulu
        celkem = 0
        neroztrizeno = 0
        uspesne = 0

        ' Projede všechny podsložky, pokud je to nastaveno
        If My.Settings.Subfolders Then
            ' GetDirectories lists only direct subfolders, so files two or more levels down are
            ' never visited. Subfolder files go before the top folder's own files, which decides
            ' the numbering under FileName 5 and which copy of a duplicate image is kept.
            For Each podSlozka In System.IO.Directory.GetDirectories(mistoSfotkami)
                For Each soubor As String In My.Computer.FileSystem.GetFiles(podSlozka)
                    TriditSoubor(mistoPresun, soubor)
                Next soubor
            Next podSlozka
        End If

        ' Projde všechny soubory v hlavní složce
        For Each soubor As String In My.Computer.FileSystem.GetFiles(mistoSfotkami)
            TriditSoubor(mistoPresun, soubor)
        Next soubor
        ' Převzato z - https://msdn.microsoft.com/en-us/library/microsoft.visualbasic.devices.computer.filesystem.getfiles(v=vs.100).aspx
    End Sub

    ' Pokud se formulář načítá, zkontroluje jako první jazyk (hlavně kvůli neexistenci správného nastavení)
    Private Sub PhotoOrganizerPro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must be set before the worker starts, since Tridit and TriditSoubor touch controls from
        ' the worker thread.
        CheckForIllegalCrossThreadCalls = False ' Zakáže, aby vyskočila chyba "An unhandled exception of type 'System.InvalidOperationException' occurred in System.Windows.Forms.dll Additional information: Cross-thread operation not valid: Control 'x' accessed from a thread other than the thread it was created on."

        If My.Settings.Language = "en" Then ' Pokud jazyk v nastavení setříká en (anglicky), překláží programový kód z anglického souboru
            jazyk(My.Settings.Language)
        ElseIf My.Settings.Language = "cs" Then ' Jinak pokud je nastaven jako cs (česky), použije se český soubor
            jazyk(My.Settings.Language)
        Else
            ' Pokud nastavení neexistuje, zobrazí okno pro výběr jazyka a okno s hlavním programem zneviditelní
            Me.Visible = False
            ' Hides the main form while the language dialog is open. ShowDialog blocks until it
            ' closes.
            Me.Opacity = 0
            Me.Enabled = False
            VyberJazyka.ShowDialog()
            VyberJazyka.Activate()
        End If

        ' Pokud v nastavení není zadán styl zápisu měsíců, vloží do nastavení ten EN zápis
        If My.Settings.MonthsNames = 0 Then
            ' Zero means the setting was never stored. 2 gives month names from MonthName.
            My.Settings.MonthsNames = 2
        End If
    End Sub

    Private Sub BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker.RunWorkerCompleted
        ' Povolení všech tlačítek aka. konec triditní funkce
        Me.RoztriditFotkyBtn.Enabled = True
        info.nazevSouboruNabidka.Enabled = True
        info.NumericMonthsRadio.Enabled = True
        info.SystemLanguageRadio.Enabled = True
        info.ProgramLanguageRadio.Enabled = True
        Me.VycistitTextovaPoleMenuItem.Enabled = True
        info.jazykNastavitBtn.Enabled = True

        ' With no files at all, celkem and uspesne are both zero, so the first branch reports a
        ' total of zero.
        If uspesne = celkem Then
            TextBoxInfo.Text = String.Format(ziskatPreklad("UpozorneniZprava6"), celkem)
        ElseIf uspesne = 0 Then
            TextBoxInfo.Text = ziskatPreklad("UpozorneniZprava7")
        Else
            TextBoxInfo.Text = String.Format(ziskatPreklad("UpozorneniZprava8"), uspesne, celkem)
        End If
        ' A run stopped by an error, such as an unreadable subfolder, shows the count so far and the error instead.
        If e.Error IsNot Nothing Then TextBoxInfo.Text = ziskatPreklad("UpozorneniZprava5") & uspesne & " (error: " & e.Error.Message & ")"
    End Sub

    Private Sub VycistitTextovaPoleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VycistitTextovaPoleMenuItem.Click
        Me.SeznamRoztridenych.Items.Clear()
        Me.NelzeRoztridit.Items.Clear()
    End Sub

    Private Sub InfoAnastaveniMenuItem_Click(sender As Object, e As EventArgs) Handles InfoAnastaveniMenuItem.Click
        info.Show()
        info.Activate()
    End Sub
End Class
