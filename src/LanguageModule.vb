Option Compare Text

''' <summary>
''' Module members are shared. LanguageText and LanguageCredit exist once per process and are
''' reachable from other code without a qualifier.
''' </summary>
Module LanguageModule

    ''' <summary>
    ''' The bound 84 gives 85 slots, indices 0 through 84. The cases write at most index 82, so 83
    ''' and 84 are never assigned and stay Nothing. Because this is a Public module field there is
    ''' one shared copy, so a load replaces the text for every reader at once.
    ''' </summary>
    Public LanguageText(84) As String
    ''' <summary>
    ''' Every case assigns this, so a switch of language always replaces it. LanguageApply writes it
    ''' to lblLanguageStatus.
    ''' </summary>
    Public LanguageCredit As String

    ''' <summary>
    ''' Refills the language list, loads the strings for UseLanguage and selects the matching item.
    ''' It does not change any other control's caption; those change only when LanguageApply runs.
    ''' Any exception in these steps is caught and shown in lblLanguageStatus instead of
    ''' propagating.
    ''' </summary>
    Public Sub LanguageSelect(ByVal UseLanguage As String)
        ' Every step from clearing the list to the fallback selection sits inside this one Try, so
        ' a failure at any step skips all the steps after it. If LanguageLoad throws, for example,
        ' neither the Text assignment nor the fallback runs, and the combo is left refilled with
        ' no item selected. Any handler the combo raises while its selection changes runs during
        ' those assignments, so an exception from such a handler also lands in the Catch below
        ' instead of reaching whoever called LanguageSelect.
        Try
            ' The With block evaluates frmMain.CboLanguage.Items once and binds every .Clear and
            ' .Add below to that one collection. The ten names added here pair one to one with the
            ' ten Case labels in LanguageLoad, so a new language has to be added in both places.
            ' An item with no matching case can be selected but loads nothing, and a case with no
            ' item can only be reached by code that passes its name to LanguageSelect or
            ' LanguageLoad directly.
            With frmMain.CboLanguage.Items
                ' Clearing first keeps repeated calls from stacking duplicate entries. It also
                ' resets SelectedIndex to -1, which the check below relies on.
                .Clear()
                ' The combo is Sorted, so an item's index follows its text, not the order of these
                ' Add calls: Deutsch is 0, English 1. Each string must equal a Case label in
                ' LanguageLoad, apart from letter case. Otherwise choosing that item loads nothing.
                .Add("English")
                ' The item text doubles as the language name: the Text assignment further down
                ' selects an item only when UseLanguage agrees with that text apart from letter
                ' case. A misspelt argument such as "Deutch" therefore matches neither this item
                ' nor any Case label in LanguageLoad. Nothing loads, and the call ends on the
                ' English fallback while LanguageText still holds whichever language was loaded
                ' before.
                .Add("Deutsch")
                ' Latin-script names like this one match in any mix of letter case in both places
                ' they are compared. "ITALIANO" selects this item through the combo's
                ' case-insensitive lookup, and it also runs the Italian block of LanguageLoad,
                ' because this file is compiled under Option Compare Text.
                .Add("Italiano")
                ' The cedilla is part of the name. Both comparisons ignore letter case but not
                ' accents, so "Francaise" without the cedilla selects no item and runs no case.
                ' The call then falls back to selecting English, while the strings from the
                ' previous load stay in the array.
                .Add("Française")
                ' The ñ behaves like the cedilla above: a caller has to pass it, since "Espanol"
                ' reaches neither this item nor the Spanish case in LanguageLoad.
                .Add("Español")
                .Add("Nederlands")
                ' Cyrillic has upper and lower case, so the case-insensitive matching used both by
                ' the combo and by LanguageLoad also accepts an all-capital spelling of this name.
                ' Such a spelling still selects this item and loads the Russian block.
                .Add("Россию")
                ' Hangul, like the Han characters of the two Chinese items below, has no letter
                ' case. For these three names case-insensitive matching therefore reduces to an
                ' exact match: the caller's string must contain the same characters as the item
                ' text, or no item is selected and no case runs.
                .Add("한국어")
                .Add("中文")
                ' Worked first call with an unlisted name, say "Suomi": the ten items are added,
                ' LanguageLoad runs no case, the Text assignment selects nothing, and the fallback
                ' selects item 1. If no earlier call loaded a listed language, every LanguageText
                ' slot and LanguageCredit are still Nothing at that point, because nothing in this
                ' module gives them an initial value. A LanguageApply run before any later
                ' successful load would then blank every caption it sets, the status label
                ' included.
                .Add("正體中文")
            End With

            ' Loading comes before the selection changes, so LanguageText already holds the new
            ' language when the combo raises its selection events.
            LanguageLoad(UseLanguage)
            ' Setting Text on a ComboBox selects the item whose text matches, ignoring case. For a
            ' name not in the list no item gets selected and SelectedIndex stays -1.
            frmMain.CboLanguage.Text = UseLanguage
            ' A value of -1 here means the name matched no item. Clear reset the index, and the
            ' Text assignment above found nothing to select.
            If frmMain.CboLanguage.SelectedIndex = -1 Then
                ' Index 1 is "English", the default language, in the sorted list. This line runs
                ' only when UseLanguage matched no item. By then LanguageLoad has already been
                ' called with that same unmatched name, so no Case ran and LanguageText still
                ' holds whatever the previous load left. Setting SelectedIndex in code raises the
                ' combo's SelectedIndexChanged event.
                frmMain.CboLanguage.SelectedIndex = 1
            End If

        Catch ex As Exception
            ' Errors are reported only through the label and nothing is rethrown. A caller cannot
            ' tell from this Sub whether the list or the strings were loaded.
            frmMain.lblLanguageStatus.Text = "Unhandled Language Error: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Only the slots a case assigns are overwritten; the array is never cleared first. Some slots
    ''' are left out: 5, 17, 83 and 84 in every case, 0 in every case except 正體中文, and 74 in 한국어.
    ''' Those keep the value from whichever language was loaded earlier, or Nothing if none set
    ''' them. There is no error handling here. LanguageSelect wraps this call in Try, but a direct
    ''' caller gets any exception unhandled.
    ''' </summary>
    Public Sub LanguageLoad(ByVal UseLanguage As String)

        ' Under Option Compare Text these Case labels match without regard to letter case, so
        ' "english" selects the English block. A name that matches no label, including "" or
        ' Nothing, runs no case and changes nothing. In that case LanguageText and LanguageCredit
        ' keep their previous contents.
        Select Case UseLanguage
            ' The English block is the reference layout. It fills 80 distinct slots, 1 to 4, 6 to
            ' 16 and 18 to 82, and writes index 35 twice, so 81 array assignments run after the
            ' credit. The other nine cases keep this order slot for slot, apart from the extra
            ' index 0 in 正體中文 and the absent index 74 in 한국어, so a translated block can be checked
            ' against this one line by line. Example: loading English right after 한국어 rewrites all
            ' 80 slots, which also replaces the stale 74.
            Case "English"
                ' An empty credit leaves lblLanguageStatus blank once LanguageApply runs.
                LanguageCredit = ""

                ' Each index is a fixed slot shared by all ten cases; index 1 here and in every
                ' other case becomes FrameTop's caption in LanguageApply. Changing what a slot
                ' means requires changing it in every case and in LanguageApply together.
                LanguageText(1) = "SSD Drive Tweaker"
                ' A doubled quote inside the literal yields one quote character, so the text shows
                ' "Auto Tweak" in quotes. vbNewLine inserts a CR LF pair, putting the F9 sentence
                ' on its own line in txtAbout. The Deutsch, Italiano, Française and Español texts
                ' carry no F9 sentence.
                LanguageText(2) = "Untick all of the Options Below to optimise your system for Solid State Drives or Just Press ""Auto Tweak"" to Automatically tweak windows for you. " & vbNewLine & " Press F9 For TRIM Status."
                ' Index 3 becomes FrameXPVista's caption. The five frame captions LanguageApply
                ' sets come from slots 1, 3, 16, 23 and 34. Every case writes all five, so a
                ' switch of language never leaves a frame titled in the earlier language.
                LanguageText(3) = "Windows XP/Vista/7 Tweaks"
                ' Index 4 goes to lblPrefetcher. Index 5 is skipped in every case and never read
                ' by LanguageApply, so it stays Nothing.
                LanguageText(4) = "Windows Prefetcher"
                ' Index 6 captions chkXPIndexService. Indices 7 through 13 caption, in order,
                ' chkXPSystemRestore, chkclearPageFilesAtShutdown, chkLargeSystemCache,
                ' chkNtfsMemoryUsage, chkNtfsDisable8dot3NameCreation,
                ' chkNtfsDisableLastAccessUpdate and chkBootTracing.
                LanguageText(6) = "Windows Indexing Service"
                ' Index 7's caption and the longer help text in index 44 describe the same
                ' system-restore service. They are separate slots with no link in code, so
                ' rewording one leaves the other as it was, in this block and in every other case.
                LanguageText(7) = "Windows XP System Restore Service"
                ' Index 8 pairs with help text 38, which opens with the same phrase before a colon
                ' and then explains the longer shutdown. Only the caption goes to a control in
                ' LanguageApply.
                LanguageText(8) = "Clear Pagefile at Shutdown"
                ' Index 9 is explained not by a slot in the 38 to 44 block but by index 67, the
                ' large-cache sentence much further down. The help texts therefore do not sit at a
                ' fixed offset from their captions.
                LanguageText(9) = "Disable Large System Cache"
                ' Index 10 pairs with help text 42, and index 11 on the next line pairs with 40.
                ' The help block runs in a different order from the captions, so a caption's
                ' explanation has to be found by its content, not by adding a constant to the
                ' index.
                LanguageText(10) = "Limit NTFS Memory Usage"
                LanguageText(11) = "NTFS 8.3 Name Creation (16Bit)"
                ' Index 12 pairs with help text 41, the sentence about a date being stamped on
                ' every file access and the extra writes this causes.
                LanguageText(12) = "Enable File Date Stamping"
                ' Index 13 pairs with 68, the boot-trace sentence. With it, each checkbox
                ' captioned from 7 to 13 has exactly one longer explanation somewhere between 38
                ' and 68.
                LanguageText(13) = "Enable Boot Tracing"
                ' Index 14 captions cmdAutoTweak and 15 is lblReboot's text.
                LanguageText(14) = "Auto Tweak Settings"
                ' Only lblReboot's text comes from this slot. Nothing in this module shows, hides
                ' or moves that label, so each LanguageApply retranslates the notice without
                ' changing whether it is visible.
                LanguageText(15) = "Please Reboot the Computer for the settings to take effect."
                ' Index 16 captions FrameVista7. Index 17 is skipped in every case, like 5, and
                ' LanguageApply never reads it.
                LanguageText(16) = "Vista/7 Tweaks"
                ' Index 18 goes to chkIndexService; 19 and 20 caption the cmdWindowsVistaDefrag
                ' and cmdVistaSystemRestore buttons.
                LanguageText(18) = "Windows Vista Indexing Service"
                ' The defrag button captioned by index 19 has two related sentences further down.
                ' Index 64 asks whether to view information about disabling defrag, and 65 is a
                ' reminder about its schedule. Only the caption reaches a control in
                ' LanguageApply.
                LanguageText(19) = "Windows Defrag"
                ' Index 20, the system-restore button, pairs in the same way with the question in
                ' 66.
                LanguageText(20) = "System Restore"
                ' LanguageApply reads none of 21, 22 or 24. In this range only 23 (frameMoreInfo)
                ' and 25 (cmdDefault) reach a control there.
                LanguageText(21) = "RAMDISK Info"
                LanguageText(22) = "Comments/Thanks ?"
                LanguageText(23) = "More Info:"
                LanguageText(24) = "Show Advanced Settings"
                LanguageText(25) = "Restore Defaults"
                ' Index 26 captions mnuExit and 27 captions cmdUpdate.
                LanguageText(26) = "Exit"
                LanguageText(27) = "Check for Update"
                ' Index 28 goes to lblAdvancedWindowsServices. Indices 29 through 33 caption
                ' chkServiceApplicationExperience, chkServiceUxSms, chkServiceTabletPC,
                ' chkServicesThemes and chkServiceWebClient. Index 34 captions frameAdvanced.
                LanguageText(28) = "Windows Services"
                ' Indices 29 to 33 caption five service checkboxes, and each has a longer
                ' explanation in the same order at 59 to 63: application compatibility, the
                ' desktop window manager, tablet input, themes and the web client. The two runs
                ' are aligned only by position, so reordering one run without the other would pair
                ' every caption with another service's text.
                LanguageText(29) = "Enable Application Experience"
                LanguageText(30) = "Enable Desktop Window Manager"
                LanguageText(31) = "Enable TabletPC Input Service"
                LanguageText(32) = "Enable Vista Aero Theme"
                LanguageText(33) = "Enable WebClient Service"
                LanguageText(34) = "Advanced Option"
                LanguageText(35) = "This section is still being developed. Please check for an update."
                ' The second assignment to index 35 wins, so after any load index 35 is the empty
                ' string and LanguageApply blanks lblMoreToCome. The sentence on the line above
                ' never reaches the label. Every language case repeats this pair.
                LanguageText(35) = ""
                ' LanguageApply does not read index 36.
                LanguageText(36) = "Close"
                ' Index 37 goes to lblSuperfetch.
                LanguageText(37) = "Windows Vista Superfetch"
                ' Indices 38 through 44 are long help texts, and LanguageApply assigns none of
                ' them to a control.
                LanguageText(38) = "Clear Pagefile at Shutdown: This option if enabled will greatly increase your shutdown times, Untick this option unless otherwise needed."
                ' Like most of 38 to 44, this text starts with the option's name and a colon
                ' before the explanation. Index 39 is the exception and runs as a single sentence.
                LanguageText(39) = "Windows Indexing Service can be disabled completely using this option, else you can deselect just SSD drives from your indexing options."
                LanguageText(40) = "Disable 8.3 Filename Creation: this is needed for compatibility of 16bit Applications, it tells windows to generate 8.3 filenames (eg. Windows XP Filename = This is My Doc.doc Windows 98 Filename = Thisis~1.doc) 8Characters.3Extention"
                LanguageText(41) = "File Date Stamping: every time the computer access a file it stamps it with the current date, this causes excess Writes cycles to the SSD Drive."
                LanguageText(42) = "Limit NTFS Memory Usage: When not limited windows allows more RAM for caching of the filesystem structure, Thus exploring Documents does not need repeated Read requests from the Drive."
                ' Index 43, the page-file text, is the only slot from 38 to 44 whose option has no
                ' caption among the checkboxes LanguageApply sets. The other six pair with the
                ' captions in 6, 7, 8, 10, 11 and 12.
                LanguageText(43) = "Windows Page File: Disabling the windows pagefile can gain performance on laptops for light use with plenty of RAM, if you plan to run Photoshop or CAD software you will need to leave the Pagefile enabled, If you have another physical Harddrive in your system it is better to set the Pagefile to that drive."
                LanguageText(44) = "Windows XP System Restore Service: this service will make backups of system data, It is good to enable before installing major applications (eg. WIndows XP SP3 Update) and disabling after to make sure your system settings are kept backed up."
                ' Index 45 goes to lblRegistrationThanks and 46 to lblRegistrationBuyNow.
                LanguageText(45) = "Thank you for your kind support."
                ' The price is written as text into this slot and again into 58, in every one of
                ' the ten cases, each in its own number format. A change of price therefore means
                ' editing twenty strings, two per language.
                LanguageText(46) = "Buy SSD Tweaker Pro now for only $12.99 to show your support. Registering removes adverts and adds some advanced features like TRIM Optimization and Diagnostics. Click here for More Info."
                ' Indices 47 and 48 caption chkAdvancedTRIMDisable and chkAdvancedWHibernation.
                ' Indices 49 to 54 go to cmdRegistrationUnlock, lnkLostCode, lblRegistrationEmail,
                ' lblRegistrationUnlockCode, cmdTRIMTrigger and lblAdvancedWindowsFeatures.
                LanguageText(47) = "Disable Windows 7 TRIM"
                ' Index 47 captions the TRIM checkbox, and its two explanatory sentences are 70
                ' and 71. Index 53 captions the separate TRIM button, cmdTRIMTrigger. All three
                ' are written per case, so they change together on each load.
                LanguageText(48) = "Enable Windows Hibernation"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Lost Unlock Code?"
                LanguageText(51) = "Email Address:"
                LanguageText(52) = "Unlock Code:"
                LanguageText(53) = "TRIM Optimization"
                LanguageText(54) = "Windows Features"
                ' In a Windows Forms menu caption the & is not drawn. It marks the following
                ' letter, B here and R in 56, as the item's access key. Index 55 captions
                ' mnuBuyNowToolStripMenuItem and 56 captions mnuRegister.
                LanguageText(55) = "&Buy Now"
                ' Inside the quotes, & is an ordinary character kept in the string, and only there
                ' does it reach the menu as an access-key marker. Outside the quotes, as in index
                ' 2 and in 75 to 77, & is the VB concatenation operator and leaves no character in
                ' the result.
                LanguageText(56) = "&Register"
                ' LanguageApply assigns no index from 57 up to 82 to a control.
                LanguageText(57) = "Don't forget the Pro Edition of SSD Tweaker now has TRIM Optimization and Advanced Tweaks and Diagnostics for Windows."
                ' In every case index 58 and the second line of index 75 both tell the user to
                ' press yes, so these two slots are worded for the same kind of yes or no prompt
                ' in each language.
                LanguageText(58) = "You can press yes purchase this now for only $12.99."
                LanguageText(59) = "Application compatibility. Essentially a database of 3rd party apps that Microsoft maintains to automatically apply proper settings to get well known programs with issues to run without user intervention (running in compatibility mode)"
                LanguageText(60) = "Desktop Windows Manager: This is the main fancy processor for Aero fancy bits. It is one of the heavier background services, and pretty consistantly uses CPU power. Expect several % of CPU power to be used at all times. Some may find it worth the resources"
                LanguageText(61) = "Tablet PC Software for Touch screen TabletPC with ink Input."
                LanguageText(62) = "Windows Themes Service: Disabling it will default you to the classic Windows theme."
                LanguageText(63) = "Windows can Edit files on FTP servers via Explorer."
                LanguageText(64) = "Do you Wish to View Information to Disable the Windows Defrag?"
                LanguageText(65) = "Dont forget to Check the Windows Defrag Schedule to Disable it."
                LanguageText(66) = "Do you Wish to View Information to Enable the Windows System Restore"
                ' Index 67 is the longer note for the large-cache checkbox captioned by index 9.
                ' It describes what happens to free memory when that box is left unticked.
                LanguageText(67) = "If the Large Cache option is unchecked, the manager marks all the free memory, which isn't being used by the system and/or applications, as freely available for disk caching."
                LanguageText(68) = "EnableBootTrace: Enabling this will cause the system to analyze the next system boot and adapt the prefetching data. It should reset itself to 0 after the first boot."
                ' Indices 69, 72, 73 and 74 form the memory advice. Index 69 gives the general
                ' recommendation with sizes per Windows version, 72 is the message for a machine
                ' with enough memory, and 73 with 74 frame the upgrade suggestion.
                LanguageText(69) = "Make sure you have plenty of RAM for the best performance of your SSD drive, 4GB is recommended for Windows Vista and 7 and 2GB for Windows XP"
                LanguageText(70) = "This check box is used to change the TRIM setting for Windows 7."
                LanguageText(71) = "Note: This tells Windows 7 send TRIM commands or not and will not do anything if your drive does not support TRIM. "
                ' Index 72 is complete on its own, whereas 73 and 74 are fragments in every case
                ' except 한국어.
                LanguageText(72) = "Your computer has enough RAM for the best performance."
                ' Index 73 ends mid-sentence and 74 starts in lower case; they are written as two
                ' pieces of one sentence that stops short of the amounts. 한국어 is the exception and
                ' keeps the whole sentence in 73.
                LanguageText(73) = "You may want to look at upgrading your RAM for better performance. You are currently running"
                LanguageText(74) = "and it would be recommended to run around"
                ' vbNewLine splits each of 75 to 77 into two lines of one slot. A translation has
                ' to keep the concatenation or the two lines run together.
                LanguageText(75) = "This version of SSD Tweaker is now out dated." & vbNewLine & "Press yes now to be taken to the Webpage to get the latest update."
                ' Indices 75 to 77 are three two-line messages: an out-of-date notice, thanks for
                ' registering, and a failed registration. Each message is one slot, so its two
                ' lines always change language together.
                LanguageText(76) = "Thanks for registering the SSD Tweaker Pro Edition." & vbNewLine & "Don't forget to check for future updates using the Help > Check for Updates menu."
                LanguageText(77) = "SSD Twaker Pro can not be registered." & vbNewLine & "Please Check your Email Address and Unlock Code."
                LanguageText(78) = "Install SSD Tweaker"
                LanguageText(79) = "Run SSD Tweaker"
                LanguageText(80) = "Uninstall"
                ' All writes stay inside the 0 to 84 bounds of LanguageText. A new slot above 84
                ' would need a larger bound in the declaration. Otherwise the assignment throws
                ' IndexOutOfRangeException, which LanguageSelect would catch and report, and every
                ' later slot of that case would stay unwritten for that load.
                LanguageText(81) = "Report Error"
                ' Index 82 is the highest slot any case writes.
                LanguageText(82) = "Desktop Icon"

            Case "Deutsch"
                ' This is the only case with a non-empty credit. Every other case sets
                ' LanguageCredit to "", so switching away clears the status label.
                LanguageCredit = "Beispiel, Ubersetzer [uebersetzer@mail.example]"

                ' Deutsch covers exactly the slots English covers. A switch between these two
                ' languages, in either direction, therefore leaves no slot that either of them
                ' writes holding text from the other.
                LanguageText(1) = "SSD-Festplatten-Optimierer"
                ' The „ mark is not one of the characters VB treats as a string delimiter, so it
                ' sits inside the literal without doubling. Only the ASCII double quote and the
                ' curly double quotes would end the string. This slot is a single literal with no
                ' vbNewLine, so the German about text reaches txtAbout as one paragraph.
                LanguageText(2) = "Deaktiviere alle unten aufgeführten Optionen um das System für den Betrieb mit einer SSD-Festplatte  zu optimieren. Zur automatischen Optimierung drücken Sie die Taste „Automatische Optimierung."
                ' The leading space and the double space are part of the caption. LanguageApply
                ' copies the string onto FrameXPVista without trimming, so both appear as written.
                LanguageText(3) = " Optimierungen  für Windows XP/Vista/7"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows XP Index-Dienst"
                LanguageText(7) = "Windows XP Systemwiederherstellungs-Dienst"
                LanguageText(8) = "Auslagerungs-Datei beim Herunterfahren löschen"
                LanguageText(9) = "Systemcache deaktivieren"
                LanguageText(10) = "NTFS-Speicherbedarf begrenzen"
                LanguageText(11) = "Unterstützung für 8.3-Dateinamen deaktivieren (16-Bit)"
                LanguageText(12) = "Anpassung der Zeit- und Datums-Angaben  bei Dateiänderungen aktivieren"
                LanguageText(13) = "Boot-Zeit-Messung aktivieren"
                LanguageText(14) = "Automatische Optimierung"
                LanguageText(15) = "Bitte starten Sie den PC neu, damit die Einstellungen aktiviert werden."
                LanguageText(16) = "Optimierungen für Vista"
                LanguageText(18) = "Windows Vista Index-Dienst"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Systemwiederherstellung"
                LanguageText(21) = "RAM-Disk-Info"
                LanguageText(22) = "Kommentare/ Danksagungen?"
                LanguageText(23) = "Weitere Infos:"
                LanguageText(24) = "Zeige erweiterte Einstellungen"
                LanguageText(25) = "Standardeinstellungen wiederherstellen"
                LanguageText(26) = "Speichern"
                LanguageText(27) = "Update herunterladen"
                LanguageText(28) = "Windows-Dienste"
                LanguageText(29) = "Anwendungserfahrung"
                LanguageText(30) = "Desktopfenster-Manager"
                LanguageText(31) = "Tablet-PC-Eingabedienst"
                LanguageText(32) = "Vista Aero Theme"
                LanguageText(33) = "Web-Client"
                LanguageText(34) = "Erweiterte Einstellungen"
                LanguageText(35) = "Weitere Einstellungsmöglichkeiten sind geplant"
                LanguageText(35) = ""
                LanguageText(36) = "Schließen"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Auslagerungs-Datei beim Herunterfahren löschen: Diese Funktion verzögert das Herunterfahren des PCs deutlich. Deaktivieren Sie diese Option wenn Sie sie nicht benötigen"
                LanguageText(39) = "Windows XP Index-Dienst: Diese Funktion schaltet den Index-Dienst von Windows komplett ab. Alternativ können Sie Ihre SSD auch einzeln von der Indexierung ausnehmen."
                LanguageText(40) = "Unterstützung für 8.3-Dateinamen deaktivieren (16-Bit): Die Funktion deaktiviert die Unterstützung für 8.3-Dateinamen. Aktivieren Sie Unterstützung nur, wenn Sie mit Systemen wie Windows 98 oder DOS auf das Dateisystem zugreifen wollen."
                LanguageText(41) = "Anpassung der Zeit- und Datums-Angaben  bei Dateiänderungen aktivieren: das Schreiben dieser Informationen verursacht unnötige Schreibzugriffe auf der SSD. Deaktivieren Sie diese Funktion."""
                LanguageText(42) = "NTFS-Speicherbedarf begrenzen: Mit dieser Funktion verbieten Sie Windows mehr Speicher für das Caching des Dateisystems zur Verfügung zu stellen."
                LanguageText(43) = "Windows Auslagerungs-Datei: Die Auslagerungs-Datei zu deaktivieren kann einen Leistungszuwachs bringen, wenn viel Speicher in den PC eingebaut ist. Wollen Sie Photoshop oder eine CAD-Anwendung nutzen, sollten Sie die Auslagerungs-Datei nicht deaktivieren. Verfügt der PC über weitere Festplatten, sollten Sie sie auf die andere Platte legen."
                LanguageText(44) = "Windows XP Systemwiederherstellungs-Dienst: Der Dienst erstellt Backups der System-Dateien. Aktivieren Sie ihn bevor Sie Service-Packs oder Updates installieren. Erstellen Sie anschließend einen Wiederherstellungs-Punkt und schalten Sie den Dienst dann wieder ab."
                LanguageText(45) = "Vielen Dank für Ihre freundliche Unterstützung."
                LanguageText(46) = "Kaufen SSD Tweaker Pro jetzt für nur $ 12.99, um Ihre Unterstützung zu zeigen. Registrierung entfernt Anzeigen und fügt einige erweiterte Funktionen wie TRIM Optimization and Diagnostics. Klicken Sie hier für weitere Informationen."
                LanguageText(47) = "Disable Windows 7 TRIM"
                LanguageText(48) = "Aktivieren Sie Windows Hibernation"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Lost Unlock Code?"
                LanguageText(51) = "E-Mail-Adresse:"
                LanguageText(52) = "Unlock Code"
                LanguageText(53) = "TRIM-Optimierung"
                LanguageText(54) = "Windows Features"
                ' Slots 55 and 56 keep the English captions here, with & marking B and R, so the
                ' German menu items have the same access keys as the English ones.
                LanguageText(55) = "&Buy Now"
                LanguageText(56) = "&Register"
                LanguageText(57) = "Vergessen Sie nicht die Pro Edition von SSD Tweaker hat jetzt TRIM-Optimierung und Fortgeschrittene Optimierungen und Diagnostics für Windows."
                LanguageText(58) = "Sie können ja drücken Kauf dieses jetzt für nur 12,99 $."
                LanguageText(59) = "Application-Kompatibilität. Wesentlichen eine Datenbank von 3rd-Party-Anwendungen, Microsoft hält automatisch die richtigen Einstellungen zu gelten bekannten Programmen mit Fragen bekommen, ohne Eingreifen des Benutzers (läuft im Kompatibilitätsmodus) starte"
                LanguageText(60) = "Desktop Windows Manager: Dies ist die wichtigste Phantasie Prozessor für Aero Phantasie Bits Es ist eines der schwereren Hintergrund Dienstleistungen und ziemlich consistantly nutzt CPU-Leistung erwarten mehrere% der CPU-Leistung zu jeder Zeit benutzt werden... Einige können es sich lohnt, die Ressourcen zu finden "
                LanguageText(61) = "Tablet PC-Software für Touchscreen TabletPC mit Tinte Input."
                LanguageText(62) = "Windows Themes Service: Deaktivieren Sie werden direkt an die klassische Windows-Design Standard."
                LanguageText(63) = "Windows können Dateien auf FTP-Servern via Explorer bearbeiten."
                LanguageText(64) = "Wollen Sie Informationen wünschen, deaktivieren Sie die Windows-Defrag anzeigen?"
                LanguageText(65) = "Vergessen Sie nicht, Sie in der Windows Defrag Spielplan zu deaktivieren."
                LanguageText(66) = "Wollen Sie Informationen anzeigen zu Aktivieren Sie die Windows-Systemwiederherstellung"
                LanguageText(67) = "Wenn die Große Cache-Option deaktiviert ist, markiert die Manager alle freien Speicher, der nicht durch das System und / oder Anwendungen, wie frei verfügbar für Disk-Caching."
                LanguageText(68) = "EnableBootTrace:.. Die Aktivierung dieser wird das System zum nächsten Systemstart analysieren und anzupassen Prefetching Daten Es sollte sich auf 0 zurückgesetzt, nachdem das erste Boot Ursache"
                LanguageText(69) = "Stellen Sie sicher, Sie haben viel RAM für die beste Leistung der SSD-Laufwerk, 4 GB für Windows Vista und 7 und 2 GB für Windows XP empfohlen"
                LanguageText(70) = "Dieses Kontrollkästchen wird verwendet, um den TRIM-Einstellung für Windows 7 ändern."
                LanguageText(71) = "Hinweis: Dies sagt Windows 7 TRIM senden Befehle oder nicht, und werde nichts tun, wenn Ihr Laufwerk nicht unterstützt TRIM."
                LanguageText(72) = "Ihr Computer verfügt über genügend RAM für die beste Leistung."
                ' As in English, the German upgrade text is split. Index 73 ends on a verb, and 74
                ' on the next line starts in lower case, so the pair only reads as one sentence
                ' when both come from the same load.
                LanguageText(73) = "Sie können bei Aktualisierung des RAM für eine bessere Leistung zu suchen. Sie sind zur Zeit läuft"
                LanguageText(74) = "und es wäre empfehlenswert, herumlaufen werden"
                LanguageText(75) = "Diese Version von SSD Tweaker ist jetzt veraltet." & vbNewLine & "Presse ja jetzt auf die Webseite getroffen werden, um das neueste Update zu erhalten."
                LanguageText(76) = "Vielen Dank für die Registrierung der SSD Tweaker Pro Edition." & vbNewLine & "Vergessen Sie nicht, für zukünftige Updates über Hilfe> Nach Updates suchen Menü überprüfen."
                LanguageText(77) = "SSD Twaker Pro kann nicht registriert werden." & vbNewLine & "Bitte überprüfen Sie Ihre E-Mail-Adresse und Unlock Code."
                LanguageText(78) = "Installieren SSD Tweaker"
                LanguageText(79) = "Ausführen SSD Tweaker"
                LanguageText(80) = "Deinstallieren"
                LanguageText(81) = "Fehler"
                ' Once this last German slot is written, Select Case exits, and no second case
                ' runs in the same call. Each LanguageLoad runs exactly one block, or none for an
                ' unlisted name.
                LanguageText(82) = "Desktop Icon"

            ' Italiano, like every case except 한국어, writes index 74. Switching from 한국어 to
            ' Italiano therefore replaces the stale 74 that 한국어 left, and the 73 and 74 pair again
            ' comes from one language.
            Case "Italiano"
                LanguageCredit = ""

                LanguageText(1) = "Drive SSD Tweaker"
                ' Doubled quote marks inside the literal produce the quotation marks around "Auto
                ' Tweak". The slot is one literal without vbNewLine, as in Deutsch, Française and
                ' Español. English, Nederlands, Россию, 한국어 and both Chinese cases instead join
                ' two parts with a CR LF pair.
                LanguageText(2) = "Disattiva tutte le opzioni seguenti per ottimizzare il tuo sistema di Solid State Drives o premete semplicemente ""Auto Tweak"" per ottimizzare automaticamente le finestre per te."
                LanguageText(3) = "Windows XP/Vista/7 Tweaks"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows Indexing Service"
                LanguageText(7) = "Ripristino configurazione di sistema di Windows XP Service"
                LanguageText(8) = "Clear paging allo spegnimento"
                LanguageText(9) = "Disattiva Large System Cache"
                LanguageText(10) = "limitare l'uso della memoria NTFS"
                LanguageText(11) = "NTFS 8,3 Creation Nome (16bit)"
                LanguageText(12) = "Attiva Stamping File Date"
                LanguageText(13) = "Enable Boot Tracing"
                LanguageText(14) = "Auto Tweak Impostazioni"
                LanguageText(15) = "Si prega di riavviare il computer perché le impostazioni abbiano effetto."
                LanguageText(16) = "Vista / 7 Tweaks"
                LanguageText(18) = "di indicizzazione di Windows Vista Service"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Ripristino configurazione di sistema"
                LanguageText(21) = "ramdisk Info"
                LanguageText(22) = "Commenti / Grazie?"
                LanguageText(23) = "Maggiori informazioni:"
                LanguageText(24) = "Mostra impostazioni avanzate"
                LanguageText(25) = "Ripristina"
                LanguageText(26) = "Save and Exit"
                LanguageText(27) = "Download Update"
                LanguageText(28) = "Windows Services"
                LanguageText(29) = "Application Experience"
                LanguageText(30) = "Desktop Window Manager"
                LanguageText(31) = "Tablet PC Input Service"
                LanguageText(32) = "Aero Trasparenza Theme Service"
                LanguageText(33) = "WebClient Service"
                LanguageText(34) = "Impostazioni avanzate"
                LanguageText(35) = "More to come soon ...."
                LanguageText(35) = ""
                LanguageText(36) = "Close"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Cancella Pagefile allo spegnimento: Questa opzione se abilitata aumenterà molto la vostra tempi di arresto, Deseleziona questa opzione se non diversamente richiesto."
                LanguageText(39) = "Windows servizio di indicizzazione può essere disattivato completamente utilizzando questa opzione, altrimenti potete semplicemente deselezionare le unità SSD dalle opzioni del tuo indicizzazione."
                LanguageText(40) = "Disattiva 8,3 creazione Nome del file: ciò è necessario per la compatibilità delle applicazioni a 16 bit, si dice a Windows per generare nomi in formato 8.3 (ad esempio Windows XP Filename = Questo è il mio Doc.doc Windows 98 Nome File = Thisis ~ 1.doc) 8Characters.3Extention "
                LanguageText(41) = "File Date Stamping: ogni volta che il computer di un accesso a file che timbra con la data corrente, questo eccesso provoca Scrive cicli al Drive SSD."
                LanguageText(42) = "Limite NTFS Momory Uso: Quando le finestre non limitato permette più RAM per il caching della struttura del filesystem, quindi l'esplorazione di documenti non ha bisogno di ripetute richieste di lettura dal disco."
                LanguageText(43) = "Windows Page File: Disabilitare il file di paging di Windows possono ottenere prestazioni sui computer portatili per l'utilizzo della luce con molta RAM, se si prevede di eseguire il software Photoshop o CAD sarà necessario lasciare il file di paging attivato, Se avete un altro fisico Harddrive nel vostro sistema è meglio impostare il file di paging a tale unità. "
                LanguageText(44) = "Windows XP System Restore Service: questo servizio sarà fare il backup dei dati di sistema, è utile per consentire prima di installare le principali applicazioni (per esempio Windows XP SP3 Update) e dopo la disattivazione di assicurarsi che le impostazioni di sistema vengono mantenuti sostenuti in su. "
                LanguageText(45) = "Grazie per il vostro gentile supporto."
                LanguageText(46) = "Buy SSD Tweaker Pro a soli 12,99 dollari per mostrare il vostro sostegno. Registrazione rimuove inserzioni e aggiunge alcune funzionalità avanzate come TRIM ottimizzazione e diagnostica. Clicca qui per ulteriori informazioni."
                LanguageText(47) = "Disattiva Windows 7 TRIM"
                LanguageText(48) = "Attiva sospensione Windows"
                LanguageText(49) = "Sblocca"
                LanguageText(50) = "Lost codice di sblocco?"
                LanguageText(51) = "Indirizzo e-mail: "
                LanguageText(52) = "codice di sblocco:"
                LanguageText(53) = "Ottimizzazione TRIM"
                LanguageText(54) = "funzioni di Windows"
                ' The Italian captions put & before A and R. The buy item's access key is
                ' therefore A here, not the B it has under English, while the register item keeps
                ' R.
                LanguageText(55) = "&Acquista"
                LanguageText(56) = "&Registra"
                LanguageText(57) = "Non dimenticare la Pro Edition di SSD Tweaker è ora TRIM Ottimizzazione e trucchetti diagnostica avanzata e per Windows."
                LanguageText(58) = "È possibile premere Sì acquistare questo a soli 12,99 dollari."
                LanguageText(59) = "compatibilità delle applicazioni. Fondamentalmente un database di applicazioni 3rd party che Microsoft sostiene di applicare automaticamente le impostazioni corrette per avere programmi ben noti problemi con l'esecuzione senza l'intervento dell'utente (in esecuzione in modalità compatibilità)"
                LanguageText(60) = "Desktop Windows Manager: è il processore principale di fantasia per bit Aero fantasia è uno dei servizi in background più pesante e piuttosto usa la potenza della CPU consistantly% Aspettatevi molti di potenza della CPU per essere utilizzato in ogni momento... Alcuni possono trovare vale la pena di risorse "
                LanguageText(61) = "Tablet PC Software per il touch screen TabletPC con ingresso inchiostro."
                LanguageText(62) = "Windows Service temi: la disattivazione vi default per il tema classico di Windows."
                LanguageText(63) = "Windows è possibile modificare i file sul server FTP tramite Explorer."
                LanguageText(64) = "Si desidera visualizzare le informazioni per disattivare il Windows Defrag?"
                LanguageText(65) = "Non dimenticare di controllare il Defrag di Windows Programma per disabilitarlo."
                LanguageText(66) = "Si desidera visualizzare informazioni che consentono il ripristino di sistema di Windows"
                LanguageText(67) = "Se l'opzione Large cache non è selezionata, il manager segna tutta la memoria libera, che non viene utilizzato dal sistema e / o applicazioni, come liberamente disponibile per la memorizzazione nella cache del disco. "
                LanguageText(68) = "EnableBootTrace:.. L'attivazione di questa sì che il sistema per analizzare il prossimo avvio del sistema e adeguare i dati prefetch Si dovrebbe reimpostare a 0 dopo il primo avvio "
                LanguageText(69) = "Assicurarsi di avere molta RAM per le migliori prestazioni del drive SSD, da 4GB è consigliato per Windows Vista e 7 e 2 GB per Windows XP"
                LanguageText(70) = "Questa casella di controllo viene utilizzata per modificare l'impostazione TRIM di Windows 7."
                LanguageText(71) = "Nota: Questo dice a Windows 7 inviare comandi TRIM o no e non fare nulla se l'unità non supporta TRIM."
                LanguageText(72) = "Il tuo computer ha abbastanza RAM per le migliori prestazioni."
                LanguageText(73) = "Si consiglia di guardare l'aggiornamento della memoria RAM per prestazioni migliori. Sei attualmente in esecuzione"
                LanguageText(74) = "e sarebbe consigliabile correre in giro"
                LanguageText(75) = "Questa versione di SSD Tweaker è ora fuori datato." & vbNewLine & "Premi sì ora da adottare per la pagina web per ottenere l'ultimo aggiornamento."
                LanguageText(76) = "Grazie per la registrazione del SSD Tweaker Pro Edition." & vbNewLine & "Non dimenticate di verificare gli aggiornamenti futuri utilizzando la Guida> Controlla aggiornamenti dal menu."
                LanguageText(77) = "SSD Twaker Pro non può essere registrato." & vbNewLine & "Controllare il tuo indirizzo email e codice di sblocco"
                LanguageText(78) = "Installare SSD Tweaker"
                LanguageText(79) = "Esegui Tweaker SSD"
                LanguageText(80) = "Disinstalla"
                LanguageText(81) = "Comunica un errore"
                LanguageText(82) = "Desktop Icon"

            ' Slots in this block that keep English wording, such as 14, 26 and 27, are still
            ' assigned by this case. Loading French therefore always replaces them, even when the
            ' previous language had different text there.
            Case "Française"
                LanguageCredit = ""

                LanguageText(1) = "SSD Drive Tweaker"
                ' Each doubled quote becomes one quotation mark, framing "Auto Tweak" inside the
                ' French sentence, and the slot contains no line break.
                LanguageText(2) = "Désactiver toutes les options ci-dessous pour optimiser votre système pour Solid State Drive ou appuyez simplement sur ""Auto Tweak"" pour ajuster automatiquement les fenêtres pour vous."
                LanguageText(3) = "Windows XP/Vista/7 Tweaks"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows Indexing Service"
                LanguageText(7) = "Windows XP Service de restauration système"
                LanguageText(8) = "Vider le Fichier d'échange lors de l'arrêt"
                LanguageText(9) = "Désactiver le système de Grande Cache"
                LanguageText(10) = "Limite NTFS utilisation de la mémoire"
                LanguageText(11) = "NTFS 8.3 Création Nom (16Bit)"
                LanguageText(12) = "Activer le fichier Stamping Date"
                LanguageText(13) = "Activer Boot traçage"
                LanguageText(14) = "Auto Tweak Settings"
                LanguageText(15) = "S'il vous plaît redémarrer l'ordinateur pour que ces réglages prennent effet."
                LanguageText(16) = "Vista / 7 Tweaks"
                LanguageText(18) = "Windows Vista Service d'indexation"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Restauration du système"
                LanguageText(21) = "RAMDISK Info"
                LanguageText(22) = "Commentaires / Merci? "
                LanguageText(23) = "Plus d'info:"
                LanguageText(24) = "Afficher les paramètres avancés"
                LanguageText(25) = "Paramètres par défaut"
                LanguageText(26) = "Save and Exit"
                LanguageText(27) = "Download Update"
                LanguageText(28) = "Windows Services"
                LanguageText(29) = "Application Experience"
                LanguageText(30) = "Desktop Window Manager"
                LanguageText(31) = "Tablet PC Input Service"
                LanguageText(32) = "Aero Transparence Theme Service"
                LanguageText(33) = "WebClient Service"
                LanguageText(34) = "Paramètres avancés"
                LanguageText(35) = "More to come soon ...."
                LanguageText(35) = ""
                LanguageText(36) = "Fermer"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Effacer fichier d'échange lors de l'arrêt: Cette option si elle est activée augmentera considérablement vos temps d'arrêt, décochez cette option, sauf indication contraire."
                LanguageText(39) = "service d'indexation Windows peut être complètement désactivé en utilisant cette option, sinon vous pouvez désélectionner tout SSD lecteurs de vos options d'indexation."
                LanguageText(40) = "Désactiver 8.3 Création Nom du fichier: il est nécessaire pour assurer la compatibilité des applications 16 bits, il indique à Windows pour générer des noms de fichiers 8.3 (par exemple Windows XP Nom du fichier: Ceci est mon Doc.doc Windows 98 Nom du fichier: Thisis ~ 1.doc) 8Characters.3Extention "
                LanguageText(41) = "Fichier estampillage de la date: chaque fois que l'accès à l'ordinateur un fichier, il cachets qu'il utilise la date actuelle, cet excès causes Écrit cycles de la Route du SSD."
                LanguageText(42) = "Limite NTFS Momory Utilisation: Lorsqu'il n'est pas limitée fenêtres permet plus de RAM pour le cache de la structure du système de fichiers, explorant ainsi de documents n'a pas besoin de répéter les requêtes de lecture à partir du disque."
                LanguageText(43) = "Windows Page Fichier: Désactiver le fichier d'échange Windows peuvent gain de performances sur les ordinateurs portables pour utilisation de la lumière avec beaucoup de RAM, si vous prévoyez d'exécuter le logiciel Photoshop ou CAO, vous devrez quitter le fichier d'échange a permis, Si vous avez une autre personne physique disque dur dans votre système, il est préférable de créer le fichier d'échange sur ce lecteur. "
                LanguageText(44) = "Windows XP Service de restauration système: ce service sera de faire des sauvegardes des données du système, il est bon de permettre avant d'installer les principales applications (par exemple Windows XP SP3 Mise à jour) et la désactivation après pour s'assurer que les paramètres de votre système sont maintenus appuyés vers le haut. "
                LanguageText(45) = "Je vous remercie pour votre soutien."
                LanguageText(46) = "Acheter SSD Tweaker Pro-le pour seulement $ 12,99 pour montrer votre soutien. Enregistrement supprime les publicités et ajoute quelques fonctionnalités avancées telles que TRIM optimisation et de diagnostic. Cliquez ici pour en savoir plus."
                LanguageText(47) = "Désactiver Windows 7 TRIM"
                LanguageText(48) = "Activer la mise en veille prolongée de Windows"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Lost code de déblocage? "
                LanguageText(51) = "Adresse Email:"
                LanguageText(52) = "code de déblocage:"
                LanguageText(53) = "Optimisation TRIM"
                LanguageText(54) = "Fonctionnalités de Windows"
                ' Index 55 keeps &B from English, while 56 puts & before E. Under French the
                ' register item's access key is therefore E rather than R.
                LanguageText(55) = "&Buy Now"
                LanguageText(56) = "&Enregistrer"
                LanguageText(57) = "Ne pas oublier la version Pro de SSD Tweaker est maintenant TRIM Optimisation et Retouches avancées et tests diagnostiques pour Windows."
                LanguageText(58) = "Vous pouvez appuyer sur l'achat de ce oui-le pour seulement $ 12,99."
                LanguageText(59) = "La compatibilité des applications. Essentiellement une base de données des applications 3rd Party que Microsoft maintient pour appliquer automatiquement les paramètres appropriés pour obtenir des programmes bien connus des questions de s'exécuter sans intervention de l'utilisateur (en cours d'exécution en mode de compatibilité)"
                LanguageText(60) = "Desktop Windows Manager: C'est le processeur principal de fantaisie pour Aero bits fantaisie Il est l'un des services d'arrière-plan plus lourd, et assez de puissance CPU utilise consistantly Attendez quelques% de la puissance du processeur à utiliser à tout moment... Certains peuvent trouver utile les ressources "
                LanguageText(61) = "Tablet PC à écran tactile du logiciel pour TabletPC avec l'entrée d'encre."
                LanguageText(62) = "Thèmes Windows Service: Désactivation il vous par défaut pour le thème classique de Windows."
                LanguageText(63) = "Windows ne peut modifier des fichiers sur des serveurs FTP via Explorer."
                LanguageText(64) = "Ne vous désirez voir l'information de désactivation du Windows Defrag?"
                LanguageText(65) = "Ne pas oublier de vérifier la Defrag Windows annexe pour le désactiver."
                LanguageText(66) = "Ne vous désirez voir l'information pour permettre au système de restauration Windows"
                LanguageText(67) = "Si l'option Grande Cache n'est pas cochée, le gestionnaire de marques de toute la mémoire libre, ce qui n'est pas utilisé par le système et / ou applications, aussi librement disponible pour le cache disque."
                LanguageText(68) = "EnableBootTrace:.. L'activation de cette amènera le système à analyser prochain démarrage du système et d'adapter les données préchargement Il devrait se remettre à 0 après le premier démarrage"
                LanguageText(69) = "Assurez-vous que vous avez beaucoup de RAM pour les meilleures performances de votre disque SSD, 4 Go est recommandé pour Windows Vista et 7 et 2 Go pour Windows XP"
                LanguageText(70) = "Cette case à cocher est utilisée pour changer le réglage TRIM pour Windows 7."
                LanguageText(71) = "Note: Ceci indique à Windows 7 envoyer des commandes TRIM ou non, et ne fera rien si votre lecteur ne supporte pas les TRIM."
                LanguageText(72) = "Votre ordinateur a assez de RAM pour les meilleures performances."
                LanguageText(73) = "Vous voudrez peut-être se pencher sur la mise à niveau votre RAM pour de meilleures performances. Vous êtes en cours d'exécution"
                LanguageText(74) = "et il serait recommandé de courir"
                LanguageText(75) = "Cette version de SSD Tweaker est maintenant hors du." & vbNewLine & "Press oui maintenant être prises pour la page Web pour obtenir la dernière mise à jour."
                LanguageText(76) = "Merci pour l'enregistrement des SSD Tweaker Pro Edition." & vbNewLine & "Ne pas oublier de vérifier les mises à jour futures en utilisant le menu Aide> Rechercher les mises à jour du menu."
                LanguageText(77) = "SSD Twaker Pro ne peut pas être enregistré." & vbNewLine & "S'il vous plaît Vérifiez votre adresse email et le code de déblocage."
                LanguageText(78) = "Installer SSD Tweaker"
                LanguageText(79) = "Exécuter SSD Tweaker"
                LanguageText(80) = "Désinstaller"
                LanguageText(81) = "Reporter une erreur"
                LanguageText(82) = "Desktop Icon"

            Case "Español"
                LanguageCredit = ""

                LanguageText(1) = "duro SSD Tweaker"
                LanguageText(2) = "Deshabilitar todos los de las siguientes opciones para optimizar su sistema de unidades de estado sólido o simplemente pulse ""Auto Tweak"" para ajustar automáticamente las ventanas para usted."
                LanguageText(3) = "Windows XP/Vista/7 Ajustes"
                LanguageText(4) = "Windows captura previa"
                LanguageText(6) = "Servicio de Index Server de Windows"
                LanguageText(7) = "Restaurar sistema de Windows XP Service"
                LanguageText(8) = "Borrar archivo de paginación en la parada"
                LanguageText(9) = "Deshabilitar Grandes Sistemas Cache"
                LanguageText(10) = "Limitar el uso de memoria NTFS"
                LanguageText(11) = "NTFS 8,3 creación de nombre (16Bit)"
                LanguageText(12) = "Habilitar Stamping Fecha del Archivo"
                LanguageText(13) = "Habilitar el seguimiento"
                LanguageText(14) = "Auto realiza ajustes de configuración"
                LanguageText(15) = "Por favor, reinicie el equipo para la configuración surta efecto."
                LanguageText(16) = "Vista/7 Ajustes"
                LanguageText(18) = "Index Server de Windows Vista Service"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Restaurar sistema"
                LanguageText(21) = "ramdisk Información"
                LanguageText(22) = "Comentarios / gracias?"
                LanguageText(23) = "Más Información"
                LanguageText(24) = "Mostrar Configuración avanzada"
                LanguageText(25) = "Restaurar valores predeterminados"
                LanguageText(26) = "Guardar y Salir"
                LanguageText(27) = "Descargar actualizaciones"
                LanguageText(28) = "Windows Services"
                LanguageText(29) = "experiencia de aplicación"
                LanguageText(30) = "Desktop Window Manager"
                LanguageText(31) = "Tablet PC Input Service"
                LanguageText(32) = "Aero Transparencia Tema servicio"
                LanguageText(33) = "WebClient Service"
                LanguageText(34) = "Configuración avanzada"
                LanguageText(35) = "more to come soon ...."
                LanguageText(35) = ""
                LanguageText(36) = "Cerrar"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Borrar archivo de paginación en el apagado: esta opción si está habilitado aumentará en gran medida los tiempos de parada, Desmarque esta opción a menos que sea necesario."
                LanguageText(39) = "Servicio de Index Server de Windows se puede desactivar por completo con esta opción, cosa que sólo puede anular la selección de las unidades SSD de sus opciones de indexación."
                LanguageText(40) = "Deshabilitar 8.3 Creación del fichero: esto es necesario para la compatibilidad de aplicaciones de 16 bits, que indica a Windows para generar nombres de archivo 8.3 (por ejemplo, Windows XP Fichero: Este es mi doc.doc Windows 98 Fichero: Estoes ~ 1.doc) 8Characters.3Extention "
                LanguageText(41) = "Fecha del Archivo Estampación: cada vez que el acceso a la computadora un archivo que los sellos con la fecha actual, este exceso de causas Escribe ciclos a la unidad SSD."
                LanguageText(42) = "Límite de NTFS Momory Uso: Cuando no está limitada ventanas permite más memoria RAM para el almacenamiento en caché de la estructura del sistema de archivos, tanto la exploración de los documentos no es necesario repetir Lea las peticiones de la unidad."
                LanguageText(43) = "archivo de paginación de Windows: Deshabilitar el archivo de paginación de Windows se puede ganar en rendimiento de los ordenadores portátiles para el uso de luz con un montón de memoria RAM, si va a ejecutar el software Photoshop o CAD tendrá que dejar el archivo de paginación está activada, Si usted tiene otra física disco duro de tu sistema, es mejor establecer el archivo de paginación para esa unidad. "
                LanguageText(44) = "Restaurar sistema de Windows XP Service: Este servicio le facilitará las copias de seguridad de datos del sistema, que bueno para que antes de instalar las aplicaciones más importantes (por ejemplo, Windows XP Service Pack 3 Update) y deshabilitar después para asegurarse de que la configuración del sistema se guardan respaldo para arriba. "
                LanguageText(45) = "Gracias por su amable apoyo."
                LanguageText(46) = "Comprar SSD Tweaker Pro ahora por sólo $ 12.99 para mostrar su apoyo. Registro elimina los anuncios y añade algunas funciones avanzadas como TRIM Optimización y Diagnósticos. Haga clic aquí para más información."
                LanguageText(47) = "Desactivar Windows 7 TRIM"
                LanguageText(48) = "Habilitar hibernación de Windows"
                LanguageText(49) = "Desbloquear"
                LanguageText(50) = "Lost código de desbloqueo? "
                LanguageText(51) = "Dirección de correo electrónico:"
                LanguageText(52) = "código de desbloqueo:"
                LanguageText(53) = "Optimización TRIM"
                LanguageText(54) = "Características de Windows"
                ' Neither 55 nor 56 contains an &, so under Spanish the two menu items get no
                ' access key at all. Every other case except 한국어 marks one in both slots.
                LanguageText(55) = "Compra ahora"
                LanguageText(56) = "y el registro"
                LanguageText(57) = "No se olvide de la versión registrada de SSD Tweaker ahora ha TRIM Optimización y Ajustes avanzados y diagnósticos para Windows."
                LanguageText(58) = "Usted puede presionar si comprar esta a solo $ 12.99."
                LanguageText(59) = "compatibilidad de las aplicaciones. Esencia una base de datos de la 3 ª Parte aplicaciones que Microsoft mantiene para aplicar automáticamente los ajustes adecuados para obtener programas bien conocidos los problemas para funcionar sin intervención del usuario (que se ejecuta en modo de compatibilidad)"
                LanguageText(60) = "Desktop Windows Manager: Este es el procesador principal de lujo para los bits de Aero de lujo es uno de los servicios de fondo pesado, y bastante consistentemente utiliza energía de la CPU esperar varios% de potencia de CPU que se utilizará en todo momento... Algunos pueden encontrar valor de los recursos "
                LanguageText(61) = "Tablet PC Software para Tablet PC con pantalla táctil de entrada de tinta."
                LanguageText(62) = "Windows Temas de servicio: la desactivación se le predeterminada para el clásico tema de Windows."
                LanguageText(63) = "Windows puede editar archivos en los servidores de FTP a través de Explorer."
                LanguageText(64) = "¿Desea ver información de deshabilitar el Windows Defrag?"
                LanguageText(65) = "No se olvide de comprobar el Calendario de Windows Defrag para desactivarlo."
                LanguageText(66) = "¿Usted desea ver la información para habilitar el Sistema de restauración de Windows"
                LanguageText(67) = "Si la gran opción de caché está desactivada, el gerente de marcas de toda la memoria libre, que no está siendo utilizado por el sistema y las aplicaciones / o, en su libre disposición para el almacenamiento en caché de disco."
                LanguageText(68) = "EnableBootTrace:.. Si se habilita esta hará que el sistema para analizar el próximo inicio del sistema y adaptar los datos prefetching Se debería restablecer a 0 después de que el primer arranque"
                LanguageText(69) = "Asegúrese de que tiene un montón de memoria RAM para el mejor desempeño de su disco SSD de 4 GB se recomienda para Windows Vista y 7 y 2 GB para Windows XP"
                LanguageText(70) = "Esta casilla de verificación se utiliza para cambiar la configuración TRIM para Windows 7."
                LanguageText(71) = "Nota: Esto le indica a Windows 7 enviar comandos TRIM o no, y no hará nada si la unidad no es compatible con TRIM."
                LanguageText(72) = "El equipo tiene suficiente memoria RAM para el mejor rendimiento."
                LanguageText(73) = "Usted puede querer mirar a mejorar su memoria RAM para un mejor rendimiento. En este momento está en marcha"
                LanguageText(74) = "y se recomienda correr"
                LanguageText(75) = "Esta versión de SSD Tweaker está ahora fuera de fecha." & vbNewLine & "Pulse ahora sí que deben adoptarse para la página web para obtener la última actualización."
                LanguageText(76) = "Gracias por el registro de la SSD Tweaker Pro Edition." & vbNewLine & "no se olvide de comprobar las actualizaciones futuras mediante la Ayuda> Buscar actualizaciones para el menú."
                LanguageText(77) = "SSD Twaker Pro no puede ser registrada." & vbNewLine & "Por favor marque su dirección de correo electrónico y código de desbloqueo."
                LanguageText(78) = "Instale SSD Tweaker"
                LanguageText(79) = "Ejecutar SSD Tweaker"
                LanguageText(80) = "Desinstalar"
                LanguageText(81) = "Informar de error"
                LanguageText(82) = "Desktop Icon"

            Case "Nederlands"
                LanguageCredit = ""

                LanguageText(1) = "SSD schijf Tweaker"
                ' Two literals joined by & and vbNewLine give a two-line about text as in English.
                ' The doubled quotes in the first literal become the quotation marks around "Auto
                ' Tweak".
                LanguageText(2) = "Verwijder het vinkje voor alle van de onderstaande opties om uw systeem voor Solid State Drives of druk gewoon op te optimaliseren ""Auto Tweak"" om automatisch tweak ramen voor jou." & vbNewLine & "Druk op F9 voor trim Status."
                LanguageText(3) = "Windows XP/Vista/7 Tweaks"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows Indexeer Functie"
                LanguageText(7) = "Windows XP Systeemherstel Service"
                LanguageText(8) = "Pagefile opschonen bij het afsluiten"
                LanguageText(9) = "Disable Grote System Cache"
                LanguageText(10) = "Beperk NTFS geheugengebruik"
                LanguageText(11) = "NTFS 8.3 naam Creation (16bit)"
                LanguageText(12) = "Enable datumafstempelingsfunctie"
                LanguageText(13) = "Enable Boot Tracing"
                LanguageText(14) = "Auto Tweak Instellingen"
                LanguageText(15) = "Gelieve de computer opnieuw opstarten om de instellingen door te voeren."
                LanguageText(16) = "Vista / 7 Tweaks"
                LanguageText(18) = "Windows Vista Indexeer Functie"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Systeemherstel"
                LanguageText(21) = "RAMDISK Info"
                LanguageText(22) = "Opmerkingen / Dankzij?"
                LanguageText(23) = "Meer informatie:"
                LanguageText(24) = "Toon Advanced Settings"
                LanguageText(25) = "Herstellen"
                LanguageText(26) = "Afsluiten"
                LanguageText(27) = "Controleer op Update"
                LanguageText(28) = "Windows Services"
                LanguageText(29) = "Enable Application Experience"
                LanguageText(30) = "Enable Desktop Window Manager"
                LanguageText(31) = "Enable TabletPC Input Service"
                LanguageText(32) = "Enable Vista Aero Theme"
                LanguageText(33) = "Enable WebClient-service"
                LanguageText(34) = "Geavanceerde opties"
                LanguageText(35) = "Deze sectie is nog in ontwikkeling. Kijk voor een update."
                LanguageText(35) = ""
                LanguageText(36) = "Sluiten"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Clear Pagefile bij het afsluiten: Deze optie indien ingeschakeld zal sterk verhogen van uw shutdown tijden, Vink deze optie, tenzij anders nodig is."
                LanguageText(39) = "Windows Indexing-service kan volledig worden uitgeschakeld met behulp van deze optie, anders kan je gewoon schijven deselecteren SSD van je Opties voor indexeren."
                LanguageText(40) = "Disable 8,3 Bestandsnaam Creatie: dit is nodig voor de verenigbaarheid van 16bit toepassingen, vertelt ramen te genereren 8.3 bestandsnamen (bijv. Windows XP Bestandsnaam = Dit is mijn Doc.doc Windows 98 Bestandsnaam = DITISE ~ 1.doc) 8Characters.3Extention "
                LanguageText(41) = "Bestand datumafstempelingsfunctie: telkens wanneer de computer toegang krijgen tot een bestand dat het stempels die hij met de huidige datum, dit veroorzaakt dan Schrijft cycli op de SSD schijf."
                LanguageText(42) = "Beperk NTFS Momory Gebruik: Wanneer niet beperkt ramen zorgt voor meer RAM-geheugen voor caching van het bestandssysteem structuur, dus het verkennen van documenten hoeft niet herhaald Lees verzoeken van het station."
                LanguageText(43) = "Windows Page File: Het uitschakelen van de Windows pagefile kan de prestaties op laptops te krijgen voor licht gebruik met veel RAM-geheugen, als u van plan om Photoshop of CAD-software je nodig hebt om de pagefile te verlaten run is ingeschakeld, Als u een andere fysieke harde schijf in uw systeem is het beter om de pagefile ingesteld op dat station. "
                LanguageText(44) = "Windows XP Systeemherstel terugzetten: deze dienst maakt back-ups van het systeem gegevens, Het is goed om te schakelen voordat de installatie van belangrijke toepassingen (bijv. Windows XP SP3-update) en uit te schakelen na om er zeker van uw systeem instellingen worden bewaard ondersteund omhoog. "
                LanguageText(45) = "Dank u voor uw vriendelijke steun."
                LanguageText(46) = "Koop SSD Tweaker Pro nu voor slechts 12,99 dollar om uw steun te betuigen. Registreren verwijdert advertenties en voegt een aantal geavanceerde functies, zoals TRIM Optimalisatie en Diagnostics. Klik hier voor meer info."
                LanguageText(47) = "Windows 7 TRIM uitschakelen"
                LanguageText(48) = "Windows Slaapstand inschakelen"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Lost Unlock Code?"
                LanguageText(51) = "E-mailadres:"
                LanguageText(52) = "Unlock Code:"
                LanguageText(53) = "Trim Optimalisatie"
                LanguageText(54) = "Windows Features"
                ' The Dutch captions mark N and R. The buy item's access key is therefore N, the
                ' first letter of its Dutch caption, and the register item keeps R.
                LanguageText(55) = "&Nu kopen"
                LanguageText(56) = "&Registreren"
                LanguageText(57) = "Vergeet niet de Pro Edition van SSD Tweaker heeft nu TRIM Optimalisatie en Advanced Tweaks en diagnoseprogramma voor Windows."
                LanguageText(58) = "U kunt op ja nu de aankoop van dit voor slechts 12,99 dollar."
                LanguageText(59) = "application compatibility. Feite een database van 3rd party apps die Microsoft stelt om automatisch de juiste instellingen toe te passen op de bekende programma's krijgen met vraagstukken op te draaien zonder tussenkomst van de gebruiker (uitgevoerd in de compatibiliteitsmodus)"
                LanguageText(60) = "Desktop Windows Manager: Dit is de belangrijkste fancy-processor voor Aero fancy bits Het is een van de zwaardere achtergrond diensten, en mooie consistantly gebruikt CPU power Verwacht aantal% van de CPU-kracht te worden gebruikt ten alle tijden... Sommigen vinden het de moeite waard de middelen "
                LanguageText(61) = "Tablet PC-software voor Touch screen TabletPC met inkt Input."
                LanguageText(62) = "Windows-thema's Service: het uitschakelen van het zal u standaard de klassieke Windows-thema."
                LanguageText(63) = "Windows kan bewerken van bestanden op FTP-servers via Explorer."
                LanguageText(64) = "Wilt u informatie wenst te ontvangen uitschakelen van de Windows Defrag View?"
                LanguageText(65) = "Vergeet niet te controleren of de Windows Defrag Bijlage tot Schakel het uit."
                LanguageText(66) = "Wilt u voor meer informatie op Inschakelen van de Windows System Restore"
                LanguageText(67) = "Als de grote optie 'Cache' is aangevinkt, de manager markeert alle vrij geheugen, die niet wordt gebruikt door het systeem en / of toepassingen, zoals vrij beschikbaar voor disk caching."
                LanguageText(68) = "EnableBootTrace:.. Als dit zal het systeem naar de volgende systeemstart analyseren en aanpassen van de gegevens prefetching Het moet zich weer op 0 na de eerste boot oorzaak"
                LanguageText(69) = "Zorg ervoor dat u voldoende RAM-geheugen voor de beste prestaties van uw SSD drive, is 4 GB aanbevolen voor Windows Vista en 7 en 2 GB voor Windows XP"
                LanguageText(70) = "Dit selectievakje wordt gebruikt om de TRIM instelling te wijzigen voor Windows 7."
                LanguageText(71) = "Opmerking: Deze vertelt Windows 7 te sturen TRIM commando's of niet en zal niets doen als uw schijf ondersteunt geen TRIM."
                LanguageText(72) = "Uw computer heeft genoeg RAM-geheugen voor de beste prestaties."
                LanguageText(73) = "U wilt misschien kijken naar het verbeteren van uw RAM-geheugen voor betere prestaties. U bent momenteel loopt"
                LanguageText(74) = "en het zou worden aanbevolen om rond te lopen"
                LanguageText(75) = "Deze versie van SSD Tweaker is nu verouderd." & vbNewLine & "Druk ja nu moeten worden genomen om de webpagina om de nieuwste update krijgen."
                LanguageText(76) = "Bedankt voor het registreren van de SSD Tweaker Pro Edition." & vbNewLine & "Vergeet niet te controleren voor toekomstige updates via de Help> Check for Updates menu."
                LanguageText(77) = "SSD Twaker Pro kan niet worden geregistreerd." & vbNewLine & "Controleer aub uw e-mailadres en unlock code."
                LanguageText(78) = "Te installeren SSD Tweaker"
                LanguageText(79) = "Run SSD Tweaker Portable"
                LanguageText(80) = "Verwijderen"
                LanguageText(81) = "Rapporteer fout"
                LanguageText(82) = "Desktop Icon"

            ' This label must match the combo item "Россию" character for character, apart from
            ' letter case.
            Case "Россию"
                LanguageCredit = ""

                LanguageText(1) = "SSD Tweaker Драйв"
                ' The doubled ASCII quotes become plain quotation marks around the Russian name of
                ' the auto-tweak button, and vbNewLine puts the TRIM sentence on a second line,
                ' the same structure as in English.
                LanguageText(2) = "Снимите все варианты, приведенные ниже, чтобы оптимизировать вашу систему для твердотельных накопителей или просто нажмите ""Авто Tweak"" Автоматическая настройка Windows для вас." & vbNewLine & "Пресс-F9 для Статус TRIM."
                LanguageText(3) = "Windows XP/Vista/7 Tweaks"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows Indexing Service"
                LanguageText(7) = "Windows XP Восстановление системы Сервис"
                LanguageText(8) = "Очистить Pagefile при завершении работы"
                LanguageText(9) = "Отключить большой кэш системы"
                LanguageText(10) = "Предельные NTFS Использование памяти"
                LanguageText(11) = "NTFS 8,3 создание имен (16 бит)"
                LanguageText(12) = "Включить файла Дата штамповки"
                LanguageText(13) = "Включить Boot отслеживание"
                LanguageText(14) = "Настройки Авто Tweak"
                LanguageText(15) = "Пожалуйста, перезагрузите компьютер, чтобы настройки вступили в силу."
                LanguageText(16) = "Vista / 7 Tweaks"
                LanguageText(18) = "Windows Vista Служба индексирования"
                LanguageText(19) = "Windows Defrag"
                LanguageText(20) = "Восстановление системы"
                LanguageText(21) = "RAMDISK Информация"
                LanguageText(22) = "Комментарии / Спасибо?"
                LanguageText(23) = "Более подробная информация:"
                LanguageText(24) = "Показать дополнительные настройки"
                LanguageText(25) = "Восстановить значения по умолчанию"
                LanguageText(26) = "Сохранить и выйти"
                LanguageText(27) = "Проверить обновления"
                LanguageText(28) = "Windows Services"
                LanguageText(29) = "Включить Опыт применения"
                LanguageText(30) = "Включить Desktop Manager окна"
                LanguageText(31) = "Включить TabletPC служба входного"
                LanguageText(32) = "Включить тема Vista Aero"
                LanguageText(33) = "Включить WebClient Сервис"
                LanguageText(34) = "Расширенный вариант"
                LanguageText(35) = "Данный раздел находится в стадии разработки. Пожалуйста, проверьте обновления."
                LanguageText(35) = ""
                LanguageText(36) = "Закрыть"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "Очистить Pagefile при завершении работы: эта опция включена, если будет в значительной степени увеличить раза выключения, отключите эту опцию, если иное не требуется."
                LanguageText(39) = "Windows Indexing Service можно отключить полностью использовать эту опцию, иначе вы можете выбрать только SSD дисков из ваших вариантов индексации."
                LanguageText(40) = "Отключить 8.3 Создание: это нужно для совместимости 16-битных приложений, он говорит Windows для создания 8,3 имена файлов (например, Windows XP Файл = Это мой Doc.doc Windows 98 Файл = Thisis ~ 1.doc) 8Characters.3Extention "
                LanguageText(41) = "Файл Дата штамповки: каждый раз, когда доступ к компьютеру файл, марки его с текущей датой, это приводит к избыточной Записывает циклов SSD дисков."
                LanguageText(42) = "Предельные NTFS Momory Использование: Когда не только Windows позволяет больше памяти для кэширования файловой структуры, Таким образом изучает документы не нужно повторять запросы на чтение с диска."
                LanguageText(43) = "Windows файла подкачки: Отключение Windows файл подкачки можно прирост производительности на ноутбуках для легкой работы с большим количеством оперативной памяти, если вы планируете запустить Photoshop или CAD программное обеспечение вам необходимо оставить Pagefile включено, если у вас есть другой физической Объемы жестких дисков в вашей системе лучше установить файл подкачки на этот диск. "
                LanguageText(44) = "Windows XP Восстановление системы Service: эта услуга будет делать резервные копии системных данных, Это хорошо, чтобы перед установкой основных приложений (например, Windows XP SP3 Update) и отключение после, чтобы убедиться, что ваши настройки системы хранятся поддержке до."
                LanguageText(45) = "Благодарим Вас за поддержку."
                LanguageText(46) = "Купить SSD Tweaker Pro теперь всего за $ 12,99, чтобы показать вашу поддержку. Регистрация удаляет рекламу и добавляет некоторые дополнительные функции, такие как TRIM Оптимизация и диагностика. Щелкните здесь для дополнительной информации."
                LanguageText(47) = "Отключить Windows 7 TRIM"
                LanguageText(48) = "Включить Windows спящий"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Lost код разблокировки?"
                LanguageText(51) = "Адрес электронной почты:"
                LanguageText(52) = "код разблокировки:"
                LanguageText(53) = "TRIM оптимизации"
                LanguageText(54) = "Компоненты Windows"
                ' The & precedes a Cyrillic letter, the first letter of each caption. Each menu
                ' item's access key is therefore that Cyrillic letter, not the Latin B or R used
                ' under English.
                LanguageText(55) = "&Купить сейчас"
                LanguageText(56) = "&Регистрация"
                LanguageText(57) = "Не забывайте Pro Edition от SSD Tweaker теперь TRIM Оптимизация и дополнительных настройках и диагностики для Windows."
                LanguageText(58) = "Вы можете нажать да покупку это сейчас всего за $ 12,99."
                LanguageText(59) = "совместимости приложений. Существу базе 3-й участник приложений, Microsoft утверждает, автоматически применять соответствующие настройки, чтобы получить хорошо известных программ с вопросами работать без вмешательства пользователя (работает в режиме совместимости)"
                LanguageText(60) = "Desktop Windows Manager: Это основной фантазии процессор для Aero фантазии бит Это один из тяжелых справочных служб, и довольно consistantly использует мощность процессора ожидать несколько% от мощности процессора, которые будут использоваться в любое время... Некоторые из них могут найти стоит ресурсов "
                LanguageText(61) = "Tablet PC программы для сенсорного экрана TabletPC с чернилами входного."
                LanguageText(62) = "Windows Темы службы: Отключение по умолчанию будет вам классическую тему Windows."
                LanguageText(63) = "Windows можно редактировать файлы на серверах FTP через Explorer."
                LanguageText(64) = "Вы хотите, чтобы просмотреть информацию отключить Windows Defrag?"
                LanguageText(65) = "Не забудьте проверить Windows Defrag Расписание, чтобы отключить его."
                LanguageText(66) = "Вы хотите просмотреть информацию, позволяющую Windows Восстановление системы"
                LanguageText(67) = "Если Большой выбор кэш не установлен, менеджер помечает все свободной памяти, которая не используется системой и / или приложений, как свободно доступны для кэширования диска."
                LanguageText(68) = "EnableBootTrace:.. Включение это вызовет системы для анализа следующей загрузке системы и адаптировать предварительной выборки данных следует сбросить себя в 0 после первой загрузки"
                LanguageText(69) = "Убедитесь, что у вас достаточно оперативной памяти для максимальной производительности вашего диска SSD, 4 ГБ рекомендуется для Windows Vista и 7 и 2 Гб для Windows XP"
                LanguageText(70) = "Этот флажок используется для изменения настройки TRIM для Windows 7."
                LanguageText(71) = "Примечание: Это говорит о Windows 7 отправить TRIM команды или нет, и не будет ничего делать, если ваш привод не поддерживает TRIM."
                LanguageText(72) = "Ваш компьютер имеет достаточно памяти для максимальной производительности."
                LanguageText(73) = "Вы можете посмотреть на повышение оперативной памяти для повышения производительности. Вы в данный момент"
                LanguageText(74) = "и было бы рекомендовал бегать"
                LanguageText(75) = "Эта версия SSD Tweaker теперь устаревшие." & vbNewLine & "Пресс-да теперь должны быть приняты для веб-страницы, чтобы получить последние обновления."
                LanguageText(76) = "Спасибо за регистрацию SSD Tweaker Pro Edition." & vbNewLine & "Не забудьте проверить для будущих обновлений с помощью Справка> Проверить наличие обновлений меню."
                LanguageText(77) = "SSD Twaker Pro не могут быть зарегистрированы." & vbNewLine & "Пожалуйста, проверьте Ваш электронный адрес и код разблокировки."
                LanguageText(78) = "Установить SSD Tweaker"
                LanguageText(79) = "Выполнить SSD Tweaker"
                LanguageText(80) = "Удалить"
                LanguageText(81) = "Сообщить об ошибке"
                ' Seven cases, this one included, store the same English text in 82. 한국어 and both
                ' Chinese cases store a translated caption.
                LanguageText(82) = "Desktop Icon"

            Case "한국어"
                LanguageCredit = ""

                LanguageText(1) = "SSD 드라이브 Tweaker"
                ' The ‘ and ’ around the button name are typographic single quotes, ordinary
                ' characters inside a literal, so they need no doubling. The trailing space before
                ' vbNewLine and the leading space after it are kept, so the first line ends in a
                ' space and the second starts with one.
                LanguageText(2) = "안정된 상태의 드라이브를 위한 시스템 최적화를 위해 아래의 모든 옵션들을 해제하거나 단지 ‘Auto Tewak’ 버튼을 눌러서 윈도우를 자동으로 최적화하십시오. " & vbNewLine & " TRIM 상태를 위해 F9 를 누르세요"
                LanguageText(3) = "윈도우 XP/비스타/7 Tewaks"
                LanguageText(4) = "윈도우 메모리 미리 읽기"
                LanguageText(6) = "윈도우 인덱싱 서비스"
                LanguageText(7) = "윈도우 XP 시스템 복구 서비스"
                LanguageText(8) = "시스템 종료시 페이지 파일 삭제"
                LanguageText(9) = "대용량 시스템 캐시 비활성화"
                LanguageText(10) = "NTFS 메모리 사용 제한"
                LanguageText(11) = "NTFS 8.3 파일이름 생성 (16Bit)"
                LanguageText(12) = "파일 일자 기록(Stamping) 활성화"
                LanguageText(13) = "부트 트레이싱 활성화"
                LanguageText(14) = "자동 Tweak 설정"
                ' The leading space is part of the string. It reaches lblReboot unchanged, because
                ' LanguageApply assigns slots without trimming.
                LanguageText(15) = " 새로운 설정을 적용하려면 컴퓨터를 재 시작 하세요."
                LanguageText(16) = "비스타/7 Tweaks"
                LanguageText(18) = "윈도우 비스타 인덱싱 서비스"
                LanguageText(19) = "윈도우 조각모음"
                LanguageText(20) = "시스템 복구"
                LanguageText(21) = "램디스크 정보"
                LanguageText(22) = "의견/감사 ?"
                LanguageText(23) = "더 많은 정보:"
                LanguageText(24) = "고급 설정 보이기"
                LanguageText(25) = "기본 설정상태로 환원"
                LanguageText(26) = "나가기"
                LanguageText(27) = "업데이트 확인"
                LanguageText(28) = "윈도우 서비스들"
                LanguageText(29) = " 응용 프로그램 체험 활성화"
                LanguageText(30) = "윈도우 바탕화면 관리자 활성화"
                LanguageText(31) = "타블렛PC 입력 서비스 활성화"
                LanguageText(32) = "비스타 에어로 활성화"
                LanguageText(33) = "웹클라이언트 서비스 활성화"
                LanguageText(34) = "고급 옵션"
                LanguageText(35) = "이 부분은 개발 중입니다. 업데이트 확인을 부탁 드립니다."
                LanguageText(35) = ""
                LanguageText(36) = "닫기"
                LanguageText(37) = "윈도우 비스타 슈퍼페치"
                LanguageText(38) = "시스템 종료시 페이지 파일 삭제 : 이 옵션을 활성화시키면 시스템 종료 시간을 매우 증가시킬 것입니다. 다른 필요가 없다면 이 옵션을 해제 시켜 놓으십시오."
                LanguageText(39) = "이 옵션을 사용하여 윈도우 인덱싱 서비스를 완전히 해제 시킬 수 있습니다. 아니면 인덱싱 옵션에서 단지 SSD 드라이브만을 선택해제 할 수 있습니다."
                LanguageText(40) = "8.3 파일 이름 생성 기능 해제: 이 기능은 16bit 응용프로그램의 호환성을 위해 필요합니다. 이 것은 윈도우로 하여금 8.3 파일 이름을 생성하게끔 합니다.(예: 윈도우 XP 파일이름 = This is My Doc.doc Windows 98 파일이름 = Thisis~1.doc)"
                LanguageText(41) = "파일 일자 기록 : 컴퓨터가 파일을 엑세스할 때 마다  현재의 일자를 기록할 것입니다. 이것은 SSD드라이브에 기록하는 주기를 초과시킬 수 있습니다."
                LanguageText(42) = "NTFS 메모리 사용 제한 : 파일시스템 캐싱을 위해 더 많은RAM사용을 허용하는 것에 제한이 없을 경우, 문서를 탐색할 때 반복적인 드라이브 읽기 요청이 필요 없게 될 것입니다."
                LanguageText(43) = " 윈도우 페이지 파일 : 윈도우 페이지 파일을 해제시키면 많은 메모리를 가볍게 사용할 수 있어 성능향상을 가져오게 됩니다. Photoshop 또는 CAD를 실행시키킬 계획이라면 페이지 파일을 활성화 시킬 필요가 있습니다. 시스템 상에 다른 하드디스크가 있다면 그 디스크에 페이지 파일을 위치시키면 좋습니다."
                LanguageText(44) = "윈도우 XP 시스템 복구 서비스 : 이 서비스는 시스템 데이터의 백업을 생성시킵니다. 시스템 설정을 백업된 상태로 확실히 유지시키기 위해 주요 응용프로그램을 설치하기 전에 활성화 시켰다가 (예 : 윈도우 XP SP3  업데이트) 그 후에 비활성화 시키는 것이 좋습니다."
                LanguageText(45) = "친절한 지원에 감사드립니다."
                LanguageText(46) = "지금 12.99달러로 SSD Tweaker Pro를 구입하세요. 등록하시면 여러 광고를 없애드리고 TRIM 최적화와 진단과 같은 고급 서비스를 추가해 드립니다. 더 많은 정보를 원하시면 이 곳을 누르세요."
                LanguageText(47) = "윈도우 7 TRIM 비활성화"
                LanguageText(48) = "윈도우 절전모드 활성화"
                LanguageText(49) = "Unlock"
                LanguageText(50) = "Unlock 코드를 분실하셨나요?"
                LanguageText(51) = "Email 주소:"
                LanguageText(52) = "Unlock 코드 :"
                LanguageText(53) = "TRIM 최적화"
                LanguageText(54) = "윈도우 기능들"
                ' Without an & in 55 and 56, these menu items have no access key in 한국어.
                LanguageText(55) = "지금 구매"
                LanguageText(56) = "등록"
                LanguageText(57) = "SSD Tweaker Pro Edition은 지금 TRIM 최적화와 향상된 Tweak 그리고 윈도우 진단기능을 포함하고 있다는 것을  잊지 마십시오. "
                LanguageText(58) = "Yes 를 누르시고 단지 12.99달러만 지불하시면 됩니다."
                LanguageText(59) = "응용프로그램 호환성. Microsoft사의 지원을 받는 타사 응용프로그램의 데이터베이스는 필수적입니다. (호환모드에서 실행중인) 잘 알려진 프로그램들을 사용자의 개입 없이 실행시키기 위해 적절한 설정을 자동 적용시킵니다."
                LanguageText(60) = "윈도우 바탕화면 관리자 : 이것은 에어로의 멋진 기능들을 구현하기 위한 주요 관리자이다. 무거운 배경화면 서비스들로 인해 CPU 를 매우 지속적으로 사용한다. 언제나 CPU 의 몇 퍼센트를 사용할 것을 예상해야 합니다. 어떤 부분들은 여러 리소스를 차지한다."
                LanguageText(61) = "잉크 입력 가능한 터치 스크린 타블렛PC를 위한 타블렛PC소프트웨어"
                LanguageText(62) = "윈도우 테마 서비스 : 이 서비스를 비활성화 시키면 전통적인 윈도우테마를 기본 테마로 설정합니다."
                LanguageText(63) = "윈도우는 익스플로러를 통해 FTP 서버에 있는 파일을 수정할 수 있습니다."
                LanguageText(64) = "윈도우 조각모음을 비활성화 시키기 위한 정보를 보기 원하십니까?"
                LanguageText(65) = "윈도우 조각모음을 비활성화 하기 전에 윈도우 조각모음 스케쥴을 확인하는 것을 잊지 마세요."
                LanguageText(66) = "윈도우 시스템 복구를 활성화하기 위한 정보를 보기 원하십니까?"
                LanguageText(67) = "대용량 캐시 옵션이 체크되어 있지 않다면 관리자는 시스템 또는 응용프로그램에 의해 사용되지 않은 모든 메모리를 자유로운 디스크 캐싱이 가능하도록 따로 표시해 놓을 것입니다."
                LanguageText(68) = "부트 트레이스 활성화 : 활성화 되면 시스템이 다음 번 시스템 부팅을 분석하고 메모리에서 미리 읽은 데이터를 적용시키도록 합니다. 첫 번째 부팅 후에 0으로 리셋해야 합니다."
                LanguageText(69) = "SSD드라이브의 최상의 성능을 위해 충분한 RAM을 확보하십시오.  윈도우 비스타와 7은 4GB, 윈도우 XP는 2GB를 추천합니다."
                LanguageText(70) = "이 체크 박스는 윈도우7용 TRIM 설정을 변경하기 위해 사용됩니다."
                LanguageText(71) = "참고 : 이것은 윈도우7이 TRIM명령을 보낼 것인지 말지를 말하는 것이며 드라이브가 TRIM을 지원하지 않을 경우 아무 일도 하지 않을 것입니다."
                LanguageText(72) = "당신의 컴퓨터는 최상의 성능을 위한 충분한 RAM이 있습니다."
                ' 한국어 puts the whole RAM advice, with fixed amounts, in this one slot, where the
                ' other languages split it across 73 and 74. This case never writes index 74.
                ' After a switch to 한국어 that slot still holds the previous language's text, or
                ' Nothing if 한국어 is the first language loaded.
                LanguageText(73) = "당신은 더 나은 성능을 위해 RAM업그레이드를 원할지 모릅니다.  지금 1GB RAM으로 동작중입니다.  2GB RAM으로 확장할 것을 추천 합니다."

                ' The space before vbNewLine stays in the string, so the first line of this
                ' two-line message ends in a space.
                LanguageText(75) = "이 SSD Tweaker 버전은 사용이 만료되었습니다. " & vbNewLine & "지금 Yes 를 누르고 최신업데이트 제공하는 페이지로 이동하십시오."
                LanguageText(76) = "SSD Tweaker Pro Edition을 등록해 주셔서 감사드립니다." & vbNewLine & " Help > Check for Updates 메뉴를 이용하여 향후 업데이트 관련사항을 확인하는 것을 잊지 마시기 바랍니다."
                LanguageText(77) = "SSD Twaker Pro 를 등록할 수 없습니다." & vbNewLine & "Email 주소와 Unlock Code를 확인해 주십시오."
                LanguageText(78) = "설치 마약 쟁이를 SSD를"
                LanguageText(79) = "실행 마약 쟁이를 SSD를"
                LanguageText(80) = "제거"
                LanguageText(81) = "오류 신고"
                LanguageText(82) = "바탕 화면 아이콘"

            Case "中文"
                LanguageCredit = ""

                LanguageText(1) = "SSD驱动器调教"
                ' The literal holds a doubled quote before 自动调整 and another after it, so that name
                ' appears between quotation marks. The vbNewLine then starts the TRIM sentence on
                ' its own line.
                LanguageText(2) = "取消选中的选项下面来优化你的固态驱动器或只需按系统中的所有 ""自动调整""为您自动调整窗口。" & vbNewLine & "按住F9键TRIM的地位。"
                LanguageText(3) = "视窗XP/Vista/7调整"
                LanguageText(4) = "视窗预取"
                LanguageText(6) = "Windows索引服务"
                LanguageText(7) = "Windows XP系统还原服务"
                LanguageText(8) = "在关机时清除页面文件"
                LanguageText(9) = "禁用大系统缓存"
                LanguageText(10) = "限制NTFS的内存使用量"
                LanguageText(11) = "名称创建的NTFS 8.3（16位）"
                LanguageText(12) = "启用文件日期印"
                LanguageText(13) = "启用启动跟踪"
                LanguageText(14) = "自动调整设置"
                LanguageText(15) = "请重新启动计算机以使设置生效。"
                LanguageText(16) = "斯塔/ 7调整"
                LanguageText(18) = "Windows Vista的索引服务"
                LanguageText(19) = "视窗碎片整理"
                LanguageText(20) = "系统还原"
                LanguageText(21) = "RAMDISK的信息"
                LanguageText(22) = "评论/谢谢？"
                LanguageText(23) = "更多信息："
                LanguageText(24) = "显示高级设置"
                LanguageText(25) = "还原默认值"
                LanguageText(26) = "退出"
                LanguageText(27) = "检查更新"
                LanguageText(28) = "Windows服务"
                LanguageText(29) = "启用应用体会"
                LanguageText(30) = "启用桌面窗口管理器"
                LanguageText(31) = "启用平板电脑输入设备服务"
                LanguageText(32) = "启用Vista Aero主题"
                LanguageText(33) = "启用WebClient服务"
                LanguageText(34) = "高级选项"
                LanguageText(35) = "这一部分仍然是正在开发中。请更新检查。"
                LanguageText(35) = ""
                LanguageText(36) = "关闭"
                LanguageText(37) = "Windows Vista的SuperFetch能"
                LanguageText(38) = "在关机时清除页面文件：此选项如果启用，将大大增加您的关机时间，取消选中此选项，除非另有必要的。"
                LanguageText(39) = "Windows索引服务可以完全禁止使用此选项，否则你可以取消刚刚从你的索引选项的SSD驱动器。"
                LanguageText(40) = "禁用8.3文件名创建：这是为16位应用程序的兼容性需要，它告诉Windows生成8.3文件名（如Windows XP的文件名=这是我的Doc.doc的Windows 98文件名= Thisis〜1.doc） 8Characters.3Extention"
                LanguageText(41) = "文件日期印：每次计算机访问一个文件，邮票，它与当前的日期，这会导致过量的SSD写入周期驱动器。"
                LanguageText(42) = "限制的NTFS Momory用法：当不仅限于Windows允许更多的文件系统结构缓存的内存，因此并不需要反复探索从驱动器读取请求的文件。"
                LanguageText(43) = "Windows页面文件：禁用Windows页面文件能够获得充足的RAM与光使用笔记本电脑的性能，如果你打算运行Photoshop或CAD软件，您需要启用离开页面文件，如果你有另一台物理硬盘在您的系统，最好是设置页面文件到该驱动器。"
                LanguageText(44) = "Windows XP系统还原服务：这项服务将利用系统数据备份，这是好事，在安装前启用（如Windows XP SP3的更新）后，主要应用和禁用，以确保您的系统设置保存备份了。"
                LanguageText(45) = "谢谢您的支持你。"
                LanguageText(46) = "买SSD的调教Pro现在只有12.99美元，以示支持。去除广告和注册增添了微调优化和故障诊断的一些高级功能。点击这里获取更多信息。"
                LanguageText(47) = "7微调禁用Windows"
                LanguageText(48) = "启用Windows休眠"
                LanguageText(49) = "解锁"
                LanguageText(50) = "失落的解锁码？"
                LanguageText(51) = "电子邮件地址："
                LanguageText(52) = "解锁代码："
                LanguageText(53) = "微调优化"
                LanguageText(54) = "Windows功能"
                ' Here & precedes the first Han character of each caption, so each menu item's
                ' access key is that character rather than a Latin letter. 正體中文 instead keeps
                ' Latin B and R in parentheses.
                LanguageText(55) = "&立即购买"
                LanguageText(56) = "&注册"
                LanguageText(57) = "不要忘了现在的SSD Tweaker的TRIM的优化调整和诊断与先进的Windows专业版。"
                LanguageText(58) = "您可以按YES购买这现在只有12.99美元。"
                LanguageText(59) = "应用程序兼容性。本质上是数据库的第三方应用程序，微软维护自动应用正确的设置，以获得与问题众所周知的程序运行，无需用户干预（在兼容模式下运行）"
                LanguageText(60) = "桌面窗口管理器：这是主要的航空花式位处理器，它是看中较重的后台服务之一，漂亮consistantly使用CPU电源预期将在任何时候使用的CPU功率几％。。。有些人会觉得值得的资源"
                LanguageText(61) = "平板电脑触摸屏软件与墨水输入平板电脑。"
                LanguageText(62) = "Windows主题服务：禁用它会默认你到传统的Windows主题。"
                LanguageText(63) = "Windows可以通过浏览器编辑在FTP服务器上的文件。"
                LanguageText(64) = "你想查看的资料，向禁用Windows碎片整理？"
                LanguageText(65) = "不要忘记检查Windows碎片整理附表禁用它。"
                LanguageText(66) = "你想查看的资料，使Windows系统还原"
                LanguageText(67) = "如果大缓存选项被选中，经理标记所有可用内存，这是不是正在使用的系统和/或应用程序，磁盘缓存为免费提供。"
                LanguageText(68) = "EnableBootTrace：。。启用这将导致系统来分析下系统引导和适应预取数据，应该在第一次启动后重置本身为0"
                LanguageText(69) = "确保你有你的SSD驱动器的最佳性能足够的RAM，4GB的建议为Windows Vista和7和2GB的Windows XP"
                LanguageText(70) = "此复选框是用来修改Windows 7的微调设置。"
                LanguageText(71) = "注意：此告诉Windows 7 TRIM的命令或发送也不会做任何事情，如果你的驱动器不支持修剪。"
                LanguageText(72) = "您的计算机有足够的RAM的最佳性能。"
                LanguageText(73) = "您可能想看看升级你的内存有更好的表现。您目前正在运行"
                ' Index 74 here opens with a full-width comma, so it is written to follow 73
                ' directly rather than to stand on its own.
                LanguageText(74) = "，它会被推荐到乱跑"
                LanguageText(75) = "此版本的SSD调教现在过时。" & vbNewLine & "按是现在将要采取的网页以获取最新的更新。"
                LanguageText(76) = "登记的SSD调教专业版谢谢。" & vbNewLine & "不要忘记检查更新菜单使用说明>检查未来的更新。"
                LanguageText(77) = "固态Twaker Pro可以不登记。" & vbNewLine & "请检查您的电子邮件地址和解锁码。"
                LanguageText(78) = "安装SSD的调教"
                LanguageText(79) = "运行SSD的调教"
                LanguageText(80) = "卸载"
                LanguageText(81) = "报告错误"
                LanguageText(82) = "桌面图标"

            ' "正體中文" is item 9 in the combo list built by LanguageSelect.
            Case "正體中文"
                LanguageCredit = ""
                ' Only this case writes index 0, and no case clears it. After switching from here
                ' to another language, index 0 keeps this value. LanguageApply never reads index
                ' 0.
                LanguageText(0) = "SSD Tweaker"
                ' With index 0 added, this block writes 81 distinct slots, one more than English,
                ' and 82 assignments in all, because index 35 is written twice.
                LanguageText(1) = "SSD 磁碟機調校程式"
                ' This language carries its translator credit inside the about text rather than in
                ' LanguageCredit, which stays "" here. The status label is therefore blank for
                ' this language.
                LanguageText(2) = "取消勾選底下選項來最佳化您的固態硬碟或按下 [自動調校] 自動為您調校 Windows。" & vbNewLine & " 按下 F9 檢視 TRIM 狀態。   正體中文編譯：範例譯者 Sample Translator"
                LanguageText(3) = "Windows XP/Vista/7 調校"
                LanguageText(4) = "Windows Prefetcher"
                LanguageText(6) = "Windows 索引服務"
                LanguageText(7) = "Windows XP 系統還原服務"
                LanguageText(8) = "關機時清除分頁檔"
                LanguageText(9) = "停用大型系統快取"
                LanguageText(10) = "限制 NTFS 記憶體使用量"
                LanguageText(11) = "NTFS 8.3 名稱建立(16 位元)"
                LanguageText(12) = "啟用檔案日期戳記"
                LanguageText(13) = "啟用開機追蹤"
                LanguageText(14) = "自動調校設定"
                LanguageText(15) = "請重新啟動電腦使得設定生效。"
                LanguageText(16) = "Vista/7 調校"
                LanguageText(18) = "Windows Vista 索引服務"
                LanguageText(19) = "Windows 磁碟重組"
                LanguageText(20) = "系統還原"
                LanguageText(21) = "RAMDISK 資訊"
                LanguageText(22) = "意見/感謝 ?"
                LanguageText(23) = "更多資訊："
                LanguageText(24) = "顯示進階設定"
                LanguageText(25) = "還原成預設值"
                LanguageText(26) = "結束"
                LanguageText(27) = "檢查更新"
                LanguageText(28) = "Windows 服務"
                ' The square brackets are plain text inside the literal. This case puts them
                ' around names where other cases use quotation marks, and they reach the checkbox
                ' caption unchanged.
                LanguageText(29) = "啟用 [應用程式經驗]"
                LanguageText(30) = "啟用 [桌面視窗管理員]"
                LanguageText(31) = "啟用 TabletPC Input Service"
                LanguageText(32) = "啟用 Vista Aero 主題"
                LanguageText(33) = "啟用 WebClient 服務"
                LanguageText(34) = "進階選項"
                LanguageText(35) = "本部分還正在開發中。請檢查是否有更新。"
                LanguageText(35) = ""
                LanguageText(36) = "關閉"
                LanguageText(37) = "Windows Vista Superfetch"
                LanguageText(38) = "關機時清除分頁檔：如果啟用此選項，將大大增加您關機所需時間，除非另有需要，否則請取消勾選此選項。"
                LanguageText(39) = "可以使用此選項來完全停用 Windows 索引服務，您也可以只從您的索引選項取消選取 SSD 硬碟。"
                LanguageText(40) = "停用 8.3 檔案名稱建立：這需要 16 位元應用程式的相容性，它告訴 Windows 產生 8.3 檔案名稱(如：Windows XP 檔案名稱 = 這是我的 Doc.doc Windows 98 檔案名稱 = Thisis~1.doc) 8Characters.3Extention"
                LanguageText(41) = "檔案日期戳印：每當電腦存取檔案時會標記目前日期，這將導致過量的 SSD 硬碟寫入週期。"
                LanguageText(42) = "限制 NTFS 記憶體使用量：當不限制時，Windows 會允許更多記憶體供檔案系統結構快取，從而從硬碟查看文件不需重複提出讀取請求。"
                LanguageText(43) = "Windows 分頁檔：停用 Windows 分頁檔可以讓筆記型電腦使用大量的記憶體來提高性能，如果您打算執行 Photoshop 或 CAD 軟體，您將需要啟用分頁檔。您的系統中如果有另一個實體硬碟，最好將分頁檔設定到那硬碟。"
                LanguageText(44) = "Windows XP 系統還原服務：這項服務將對系統資料進行備份，在安裝主應用程式(如：WIndows XP SP3 更新)最好將其啟用以及確定已備份系統設定後將其停用。"
                LanguageText(45) = "感謝您的鼎力支持。"
                LanguageText(46) = "購買 SSD Tweaker Pro 現在只需 12.99 美元，以示支持。註冊後可移除廣告並新增一些進階功能(如：TRIM 最佳化和診斷)。請按一下這裡獲取更多資訊。"
                LanguageText(47) = "停用 Windows 7 TRIM"
                LanguageText(48) = "啟用 Windows 休眠"
                LanguageText(49) = "解除鎖定"
                LanguageText(50) = "遺失解除鎖定碼？"
                LanguageText(51) = "電子郵件地址："
                LanguageText(52) = "解除鎖定碼："
                LanguageText(53) = "TRIM 最佳化"
                LanguageText(54) = "Windows 功能"
                ' The (&B) form keeps the access-key letter visible next to text that has no Latin
                ' letters. The & itself is not drawn, as in 865.
                LanguageText(55) = "馬上購買(&B)"
                LanguageText(56) = "註冊(&R)"
                LanguageText(57) = "別忘了 SSD Tweaker Pro 版現在可對 Windows 進行 TRIM 最佳化、進階調校和診斷。"
                LanguageText(58) = "您可以按下 [是] 馬上購買，僅需 12.99 美元。"
                LanguageText(59) = "應用程式相容性。實際上是協力廠商應用程式資料庫，Microsoft 用其來保持自動套用適當設定，以獲取已知程式問題，而無需使用者干預(在相容模式下執行)"
                LanguageText(60) = "桌面視窗管理員：這是 Aero fancy bits 主要新潮處理器。這是一個較重的後臺服務和相當一致地使用 CPU 電源管理。預計在任何時候使用幾 % 的 CPU 電源管理。有些人覺得它的資源價值"
                LanguageText(61) = "適用於使用筆墨輸入觸控式螢幕平板電腦的平板電腦軟體。"
                LanguageText(62) = "Windows 佈景主題服務：停用它將為您預設成傳統 Windows 佈景主題。"
                LanguageText(63) = "Windows 可以透過檔案總管編輯 FTP 伺服器上的檔案。"
                LanguageText(64) = "您是否要檢視停用 Windows 磁碟重組的資訊呢？"
                LanguageText(65) = "別忘了勾選 Windows 磁碟重組排程來將其停用。"
                LanguageText(66) = "您要檢視啟用 Windows 系統還原的資訊嗎？"
                LanguageText(67) = "如果未勾選大型系統快取選項，管理員標記所有可用記憶體，其並不被系統和/或應用程式使用，而是免費供作磁碟快取。"
                LanguageText(68) = "啟用開機追蹤：啟用此項將導致系統分析下一次系統啟動並調整預先擷取資料。在首次啟動後應將其重設為 0。"
                LanguageText(69) = "請確定您有足夠的記憶體能使您的 SSD 硬碟獲得最佳效能，Windows Vista 和 7 建議使用 4GB，而 Windows XP 建議使用 2GB。"
                LanguageText(70) = "此核取方塊用來變更 Windows 7 的 TRIM 設定。"
                LanguageText(71) = "注意：此告訴 Windows 7 發送 TRIM 命令與否，如果您的硬碟不支援 TRIM 則將不會有任何動作。"
                LanguageText(72) = "您的電腦有足夠的記憶體來獲取最佳效能。"
                ' Like most cases, and unlike 한국어, 正體中文 keeps the upgrade advice split across 73
                ' and 74.
                LanguageText(73) = "您可想看看升級記憶體來獲取最佳效能。您目前正執行"
                LanguageText(74) = "並建議執行採用"
                LanguageText(75) = "此 SSD Tweaker 版本目前已過時。" & vbNewLine & "馬上按下 [是] 將被帶往網站來取得最新更新。"
                LanguageText(76) = "感謝註冊 SSD Tweaker Pro 版。" & vbNewLine & "別忘了使用功能表 [說明] > [檢查更新] 來檢查更新。 "
                LanguageText(77) = "SSD Twaker Pro 無法進行註冊。" & vbNewLine & "請檢查您的電子郵件位址及解除鎖定碼。"
                LanguageText(78) = "安裝 SSD Tweaker"
                LanguageText(79) = "運行 SSD Tweaker"
                LanguageText(80) = "卸載"
                LanguageText(81) = "報告錯誤"
                LanguageText(82) = "桌面圖標"

        End Select
    End Sub

    ''' <summary>
    ''' Copies the current LanguageText slots onto the main window's controls. It reads whatever the
    ''' array holds at call time, so it must run after LanguageLoad for a new language to show.
    ''' Called before any load it writes Nothing into the captions, which Windows Forms displays as
    ''' empty text. Like LanguageSelect, it touches controls and so belongs on the thread that owns
    ''' frmMain.
    ''' </summary>
    Public Sub LanguageApply()
        ' The status label, set first from LanguageCredit, replaces any error text LanguageSelect
        ' left there. After a failed select, that message is gone once this runs.
        With frmMain

            ' all text from form
            .lblLanguageStatus.Text = LanguageCredit
            ' Each assignment reads its slot at call time. Example: LanguageLoad("Deutsch"), then
            ' LanguageLoad("Italiano"), then LanguageApply leaves FrameTop with the Italian title,
            ' and the German strings never reach any control. All ten cases write index 1, so
            ' after any load through a listed name this caption is current.
            .FrameTop.Text = LanguageText(1)
            ' The Text setter replaces the box's whole content, so anything typed or pasted into
            ' txtAbout is lost each time LanguageApply runs.
            .txtAbout.Text = LanguageText(2)
            .FrameXPVista.Text = LanguageText(3)
            .lblPrefetcher.Text = LanguageText(4)
            ' Setting a checkbox's Text changes only its caption, and its Checked state stays as
            ' it is, so applying a language keeps every tick already made. The same holds for each
            ' checkbox assignment that follows. Each Text assignment does raise that control's
            ' TextChanged event.
            .chkXPIndexService.Text = LanguageText(6)
            .chkXPSystemRestore.Text = LanguageText(7)
            .chkclearPageFilesAtShutdown.Text = LanguageText(8)
            .chkLargeSystemCache.Text = LanguageText(9)
            .chkNtfsMemoryUsage.Text = LanguageText(10)
            .chkNtfsDisable8dot3NameCreation.Text = LanguageText(11)
            .chkNtfsDisableLastAccessUpdate.Text = LanguageText(12)
            .chkBootTracing.Text = LanguageText(13)
            .cmdAutoTweak.Text = LanguageText(14)
            .lblReboot.Text = LanguageText(15)
            .FrameVista7.Text = LanguageText(16)
            ' chkIndexService takes its caption from 18, apart from chkXPIndexService's slot 6
            ' above, so the two indexing checkboxes can carry different wording in each language.
            .chkIndexService.Text = LanguageText(18)
            ' No case puts an & in 19 or 20, so these two buttons get no keyboard access key from
            ' their captions.
            .cmdWindowsVistaDefrag.Text = LanguageText(19)
            .cmdVistaSystemRestore.Text = LanguageText(20)
            .frameMoreInfo.Text = LanguageText(23)
            .cmdDefault.Text = LanguageText(25)
            ' No case puts an & in index 26, so the exit menu item never gets an access key from
            ' this module, unlike the two menu items set from 55 and 56.
            .mnuExit.Text = LanguageText(26)
            .cmdUpdate.Text = LanguageText(27)
            ' Index 37 is the only slot from 36 to 44 that reaches a control here. Slot 36 and the
            ' help texts in 38 to 44 are loaded but not shown by this Sub.
            .lblSuperfetch.Text = LanguageText(37)
            ' Each assignment here is independent, so the order does not follow the indices and
            ' need not.
            .frameAdvanced.Text = LanguageText(34)
            ' The service checkboxes take 29 to 33 in order. Nothing checks that a control and its
            ' slot belong together, so pointing a control at the wrong index would show another
            ' service's name without any error at run time.
            .chkServiceApplicationExperience.Text = LanguageText(29)
            .chkServiceUxSms.Text = LanguageText(30)
            .chkServiceTabletPC.Text = LanguageText(31)
            .chkServicesThemes.Text = LanguageText(32)
            .chkServiceWebClient.Text = LanguageText(33)
            ' The two registration labels take 45 and 46. Slot 46 is a paragraph of several
            ' sentences that includes the price, the same price that slot 58 repeats.
            .lblRegistrationThanks.Text = LanguageText(45)
            .lblRegistrationBuyNow.Text = LanguageText(46)
            .chkAdvancedTRIMDisable.Text = LanguageText(47)
            .chkAdvancedWHibernation.Text = LanguageText(48)
            .cmdRegistrationUnlock.Text = LanguageText(49)
            ' lnkLostCode gets slot 50 in the same way as the labels. Every case ends this caption
            ' with a question mark, a full-width one in the Chinese cases.
            .lnkLostCode.Text = LanguageText(50)
            .lblRegistrationEmail.Text = LanguageText(51)
            .lblRegistrationUnlockCode.Text = LanguageText(52)
            .cmdTRIMTrigger.Text = LanguageText(53)
            .lblAdvancedWindowsFeatures.Text = LanguageText(54)
            ' The buy and register menu items take 55 and 56 with whatever & marker each language
            ' placed. Their access keys therefore change with every LanguageApply, and under
            ' Español and 한국어 they have none.
            .mnuBuyNowToolStripMenuItem.Text = LanguageText(55)
            .mnuRegister.Text = LanguageText(56)
            ' Index 35 is always "" after a load, so this line clears lblMoreToCome.
            .lblMoreToCome.Text = LanguageText(35)
            ' This Sub and LanguageLoad are tied only by index numbers. A control brought into the
            ' translation scheme needs a line here plus its slot written in all ten cases, and if
            ' one case left that slot out, the control would keep the previous language's text
            ' whenever that case was loaded.
            .lblAdvancedWindowsServices.Text = LanguageText(28)
        End With
    End Sub

End Module
