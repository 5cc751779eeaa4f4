''' <summary>
''' The main job, from the main form: march.jpg was taken 2021:03:05 10:20:30, november.JPEG
''' 2022:11:15 08:09:10, and nodate.jpg has no shooting date.
''' </summary>
Public Class SortTests
    ''' <summary>
    ''' Directory.GetFiles gives no guaranteed order, so callers compare against a single name or
    ''' sort the result first.
    ''' </summary>
    Private Shared Function Files(folder As String) As String()
        Return Directory.GetFiles(folder).Select(AddressOf Path.GetFileName).ToArray()
    End Function

    <Fact>
    Sub DatedPhotosLandInYearAndMonthFoldersAndTheSummaryCountsThem()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder(), target = NewFolder()
                   Dim march = Photo("march.jpg", source)
                   Dim november = Photo("november.JPEG", source)
                   ' The target gets year and month folders taken from the shooting date, and the
                   ' extension is lowered, so november.JPEG is stored as 2022/11/november.jpg.
                   Sort(source, target)
                   Assert.Equal({"march.jpg"}, Files(Path.Combine(target, "2021", "03")))
                   Assert.Equal({"november.jpg"}, Files(Path.Combine(target, "2022", "11")))
                   ' The sorted list holds the full source paths. It is ordered here because the
                   ' order in which the run adds them is not part of what is checked.
                   Assert.Equal({march, november}, MainForm.SeznamRoztridenych.Items.Cast(Of String)().OrderBy(Function(f) f, StringComparer.Ordinal))
                   Assert.Equal("All files have been sorted (2).", MainForm.TextBoxInfo.Text)

                   Dim noPhotos = NewFolder()
                   File.WriteAllText(Path.Combine(noPhotos, "notes.txt"), "no photo")
                   ' A run that finds no photo still reports a summary, and reusing the earlier
                   ' target makes no difference.
                   Sort(noPhotos, target)
                   Assert.Equal("No file has been sorted.", MainForm.TextBoxInfo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FilesThatCannotBeSortedAreListedAndTheRunGoesOn()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder(), target = NewFolder()
                   Dim noDate = Photo("nodate.jpg", source)
                   Dim notes = Path.Combine(source, "notes.txt")
                   File.WriteAllText(notes, "no photo")
                   Dim november = Photo("november.JPEG", source)
                   Photo("march.jpg", source)
                   ' A file already at the place november.JPEG would go forces a name clash.
                   Directory.CreateDirectory(Path.Combine(target, "2022", "11"))
                   File.WriteAllText(Path.Combine(target, "2022", "11", "november.jpg"), "already here")
                   Sort(source, target)

                   Dim unsortable = MainForm.NelzeRoztridit.Items.Cast(Of String)().ToList()
                   Assert.Equal(3, unsortable.Count)
                   ' Lines for files without a usable date begin with this text and the source
                   ' path. Any text after the path is left unchecked.
                   Assert.Contains(unsortable, Function(line) line.StartsWith("The file cannot be sorted: " & noDate))
                   Assert.Contains(unsortable, Function(line) line.StartsWith("The file cannot be sorted: " & notes))
                   Assert.Contains("A file of the same name already exists in the target folder: " & november, unsortable)
                   ' The clashing file in the target is left as it was, and the run still goes on
                   ' to copy march.jpg.
                   Assert.Equal("already here", File.ReadAllText(Path.Combine(target, "2022", "11", "november.jpg")))
                   Assert.Equal({"march.jpg"}, Files(Path.Combine(target, "2021", "03")))
                   ' All four files in the folder count toward the total, including the text file,
                   ' and only march.jpg is sorted.
                   Assert.Equal("1 of 4 files sorted.", MainForm.TextBoxInfo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DuplicatesAreLeftOutOnlyWhenSetSo()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder(), target = NewFolder()
                   Photo("march.jpg", source)
                   ' Both files have the same content under different names, which makes them
                   ' duplicates.
                   Photo("march.jpg", source, "march-copy.jpg")
                   Sort(source, target)
                   Assert.Single(Files(Path.Combine(target, "2021", "03")))
                   Assert.Single(MainForm.SeznamRoztridenych.Items)
                   ' By default only one of the pair is copied. Which one is not fixed, so the
                   ' listed line is matched only up to the folder path.
                   Assert.StartsWith("Duplicate file not copied: " & source, Assert.Single(MainForm.NelzeRoztridit.Items))

                   Settings.CopyDuplicates = True
                   ' A fresh target is needed, since copying into the old one would clash with the
                   ' file already there.
                   target = NewFolder()
                   Sort(source, target)
                   Assert.Equal({"march-copy.jpg", "march.jpg"}, Files(Path.Combine(target, "2021", "03")).OrderBy(Function(f) f, StringComparer.Ordinal))
                   Assert.Equal(2, MainForm.SeznamRoztridenych.Items.Count)
                   Assert.Empty(MainForm.NelzeRoztridit.Items)
               End Sub)
    End Sub

    <Fact>
    Sub SubfoldersOneLevelDownAreSortedOnlyWhenSetSo()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder(), target = NewFolder()
                   Photo("november.JPEG", source)
                   Photo("march.jpg", Directory.CreateDirectory(Path.Combine(source, "sub")).FullName)
                   ' With Subfolders False, the photo in sub is ignored, so only 2022 appears.
                   Sort(source, target)
                   Assert.Equal({"2022"}, Directory.GetDirectories(target).Select(AddressOf Path.GetFileName))

                   Settings.Subfolders = True
                   target = NewFolder()
                   Sort(source, target)
                   Assert.Equal({"march.jpg"}, Files(Path.Combine(target, "2021", "03")))
                   Assert.Equal({"november.jpg"}, Files(Path.Combine(target, "2022", "11")))

                   ' A subfolder named in Windows-1250 cannot be opened under the name listed for it, which stops the run.
                   mkdir(Text.Encoding.GetEncoding(1250).GetBytes(Path.Combine(source, "Fotky z června") & vbNullChar), &O755)
                   Sort(source, NewFolder())
                   ' The pattern accepts 0 or 1 sorted files, because november.JPEG may or may not
                   ' have been handled before the failing subfolder stops the run.
                   Assert.Matches("^Files sorted: [01] \(error: Could not find a part of the path", MainForm.TextBoxInfo.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' This binds mkdir from the C library, so the test that uses it needs a platform where libc
    ''' can be loaded.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function mkdir(path As Byte(), mode As Integer) As Integer
    End Function

    <Fact>
    Sub MonthFoldersFollowTheMonthStyle()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   ' Language is changed without a new start, which is enough for style 3 to name
                   ' months in Czech.
                   Settings.Language = "cs"
                   Dim source = NewFolder()
                   Photo("march.jpg", source)
                   ' Style 1 gives the two-digit month, style 2 the month name of the current
                   ' culture, and style 3 the name in the program's language.
                   For Each style In {(1, "03"), (2, Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetMonthName(3)), (3, "březen")}
                       Settings.MonthsNames = CShort(style.Item1)
                       Dim target = NewFolder()
                       Sort(source, target)
                       Assert.Equal({style.Item2}, Directory.GetDirectories(Path.Combine(target, "2021")).Select(AddressOf Path.GetFileName))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub FileNamesFollowTheFileNameStyle()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder()
                   Photo("march.jpg", source)
                   ' For 2021:03:05 10:20:30, style 2 gives day-hour-minute (05-10-20) and style 6
                   ' gives day-month-year then the time. Style 5 gives 1.jpg when this is the only
                   ' file sorted.
                   For Each style In {(1, "march.jpg"), (2, "05-10-20.jpg"), (3, "05-10-20-30.jpg"), (4, "05102030.jpg"), (5, "1.jpg"), (6, "05-03-2021 10-20-30.jpg")}
                       Settings.FileName = CShort(style.Item1)
                       Dim target = NewFolder()
                       Sort(source, target)
                       Assert.Equal({style.Item2}, Files(Path.Combine(target, "2021", "03")))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ARunNeedsBothFoldersChosenAndPresent()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder(), target = NewFolder()
                   Photo("march.jpg", source)
                   Dim gone = Path.Combine(target, "gone")
                   For Each check In {("", "", "You have chosen neither the folder with photos nor the target folder."),
                                      ("", target, "You have not chosen the folder with photos."),
                                      (source, "", "You have not chosen the target folder."),
                                      (gone, gone, "Neither the folder with photos nor the target folder exists."),
                                      (gone, target, "The folder with photos does not exist."),
                                      (source, gone, "The target folder does not exist.")}
                       ' Each message shows that missing choices are checked before whether the
                       ' folders exist. For example, gone with gone reports that neither folder
                       ' exists.
                       Assert.Equal(check.Item3, MessageOf(Sub() Sort(check.Item1, check.Item2)))
                   Next
                   ' None of the six attempts writes anything into target, and the folder named
                   ' gone is never created.
                   Assert.Empty(Directory.GetFileSystemEntries(target))
               End Sub)
    End Sub

    <Fact>
    Sub PickButtonsPutTheChosenFolderInTheirTextBoxes()
        Ui.Run(Sub()
                   Ui.Start("en")
                   Dim folder = NewFolder()
                   For Each pick In {(MainForm.VybratSlozkuSfotkamiBtn, MainForm.SlozkaSfotkamiDialog, MainForm.TextBoxVybratSlozkuSfotkami),
                                     (MainForm.VybratCilovouSlozkuBtn, MainForm.CilovaSlozkaDialog, MainForm.TextBoxVybratCilovouSlozku)}
                       ' The dialog starts at SelectedPath, so pressing OK returns this folder,
                       ' and the button then copies it into its text box.
                       pick.Item2.SelectedPath = folder
                       WithDialog("DialogForm", Sub(dialog) dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick(),
                                  Sub() pick.Item1.PerformClick())
                       Assert.Equal(folder, pick.Item3.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ClearingTheTextFieldsEmptiesBothLists()
        Ui.Run(Sub()
                   Ui.StartSorting()
                   Dim source = NewFolder()
                   Photo("march.jpg", source)
                   Photo("nodate.jpg", source)
                   ' While the run is going, clearing the fields and setting a language are both
                   ' disabled. The language button is enabled again once the run ends.
                   Sort(source, NewFolder(), Sub()
                                                 Assert.False(MainForm.VycistitTextovaPoleMenuItem.Enabled)
                                                 Assert.False(Info.jazykNastavitBtn.Enabled)
                                             End Sub)
                   Assert.True(Info.jazykNastavitBtn.Enabled)
                   Assert.NotEmpty(MainForm.SeznamRoztridenych.Items)
                   Assert.NotEmpty(MainForm.NelzeRoztridit.Items)
                   ' Clearing empties both the sorted list and the unsortable list.
                   MainForm.VycistitTextovaPoleMenuItem.PerformClick()
                   Assert.Empty(MainForm.SeznamRoztridenych.Items)
                   Assert.Empty(MainForm.NelzeRoztridit.Items)
               End Sub)
    End Sub
End Class
