' Collects the program's fixed German user interface text in one class: window titles, menu and
' button captions, yes/no questions, hints and numbered error or info messages, along with integer
' language codes, a default unit list, a version string and two marker file names. The class has
' no methods, and nearly every member is a Const read as Class1.name; Visual Basic copies a Const
' value into each compiled caller, so an edit here reaches other assemblies only after they are
' rebuilt. t_Version, File_NoUserMarker and File_AutoStartSQL are instead Public Shared fields
' with no As clause, which makes them Object fields that are read at runtime and can be reassigned
' by any code. Many strings are fragments that begin or end with a space or colon and are joined
' to a runtime value with &. t_DefaultEinheiten, split on ";", yields six units: Stück, Palette,
' Meter, cm, Kilo, Tonne.
Namespace weldetra
''' <summary>
''' Holds no instance data: Const members are implicitly Shared and the other three fields are
''' declared Shared, so callers go through the class name and never need New Class1.
''' </summary>
Public Class Class1

    '*********************************************************************************************
    '*** Sprache - DE, EN etc
    '*********************************************************************************************
    Public Const t_DEUTSCH As Integer = 0
    ''' <summary>
    ''' Language codes are plain integers, 0 and 1; in this class they are used only to set
    ''' t_language.
    ''' </summary>
    Public Const t_ENGLISH As Integer = 1
    ''' <summary>
    ''' Also 0, the same value as t_DEUTSCH, so code cannot tell the two apart by value even though
    ''' the names differ.
    ''' </summary>
    Public Const t_EVAVersion As Integer = 0

    '*********************************************************************************************
    '*** Diverse Einträge in der Bedienungsoberfläche
    '*********************************************************************************************

    Public Const t_DefaultEinheiten As String = "Stück;Palette;Meter;cm;Kilo;Tonne"

    '  Wichtig: wenn Versionsnummer geändert wird: Kommandozeilen- und Buchungsmodul Versionsnummer auch aktualisieren.
    '*****************
    Public Shared t_Version = "1.15.032"

    ''' <summary>
    ''' Bare executable file name with no folder or drive, so whatever starts it has to supply the
    ''' directory.
    ''' </summary>
    Public Const t_PELLERIX_Batch As String = "pellerix_batch-de.exe"

    ''' <summary>
    ''' Starts with a backslash, so .NET treats it as rooted on the current drive:
    ''' Path.Combine(baseDir, t_MusterFile) returns t_MusterFile unchanged, while plain
    ''' concatenation such as "D:" &amp; t_MusterFile gives a full path on drive D: ending in
    ''' \data\muster.xml.
    ''' </summary>
    Public Const t_MusterFile As String = "\AE-PELLERIXLite\data\muster.xml"
    ''' <summary>
    ''' Ends in a colon with no space, so appending a name directly leaves no gap: t_OeffneDemo
    ''' &amp; "muster.xml" gives "Öffne Demodatei:muster.xml".
    ''' </summary>
    Public Const t_OeffneDemo As String = "Öffne Demodatei:"

    ''' <summary>
    ''' Set to t_DEUTSCH and therefore 0, so a comparison such as t_language = t_ENGLISH is a
    ''' constant False. Changing this to t_ENGLISH changes only the number; every caption in the
    ''' class stays German.
    ''' </summary>
    Public Const t_language = t_DEUTSCH
    ''' <summary>
    ''' Ends with a space so a following word can be appended directly, e.g. t_Label &amp; "Lager"
    ''' gives "DE Lager".
    ''' </summary>
    Public Const t_Label As String = "DE "
    ''' <summary>
    ''' Written in capitals; under the default Option Compare Binary, = compares strings
    ''' case-sensitively, so "csv" would not equal this value.
    ''' </summary>
    Public Const t_History As String = "CSV"
    ''' <summary>
    ''' Declared without As, like every constant from here to t_Bestands_Check; each holds a string
    ''' literal naming one kind of stock movement or view: outgoing goods, incoming goods,
    ''' stocktaking, relocation, quick booking, external data and stock check.
    ''' </summary>
    Public Const t_Abgang = "Abgang"
    Public Const t_Zugang = "Zugang"
    Public Const t_Inventur = "Inventur"
    Public Const t_Umlagerung = "Umlagerung"
    ''' <summary>
    ''' The abbreviation in parentheses is part of the caption, so any comparison against this text
    ''' has to include it exactly.
    ''' </summary>
    Public Const t_Schnellbuchen = "Schnellbuchen (QL)"
    Public Const t_Externe_Daten = "Externe Daten"
    ''' <summary>
    ''' Written as one word with a capital C; t_MindestbestandPruefen, t_Bei_Programmstart_pruefen
    ''' and t_Mindestbestand_in_Titelzeile repeat it inside longer texts, so renaming the feature
    ''' means editing each of them.
    ''' </summary>
    Public Const t_Bestands_Check = "BestandsCheck"

    ''' <summary>
    ''' Ends with three separate full stop characters rather than a single ellipsis character, which
    ''' matters when code searches for or compares this caption.
    ''' </summary>
    Public Const t_Mehr As String = "Mehr..."



    Public Const t_Speichern = "Speichern"
    ''' <summary>
    ''' A question ending in a question mark, like t_DatenSpeichern and t_Programm_Beenden; the text
    ''' itself does not determine which buttons a dialog offers.
    ''' </summary>
    Public Const t_WerteUebernehmen = "Werte übernehmen?"
    Public Const t_Anzahl As String = "Anzahl"
    Public Const t_DatensatzAnlegen As String = "Datensatz anlegen"

    ''' <summary>
    ''' This identifier and many literals contain umlauts, which Visual Basic accepts in names. The
    ''' source file has to be read and saved in an encoding that keeps them, or both the captions
    ''' and references to this name break.
    ''' </summary>
    Public Const t_StückListe As String = "Stückliste/Set"

    ''' <summary>
    ''' The tag #25545 ERROR. is plain characters at the start of the string, so it reaches the user
    ''' exactly as written; other error texts in this class follow the same pattern with their own
    ''' numbers.
    ''' </summary>
    Public Const t_Stückliste_Verboten As String = "#25545 ERROR. Stücklisten bearbeiten bei bei Unterartikel nicht möglich! Bitte Stückliste bei Hauptartikel verwenden."

    Public Const t_Hauptartikel As String = "Hauptartikel"
    Public Const t_Artikel As String = "Artikel"
    Public Const t_Menge As String = "Menge"
    Public Const t_FILE As String = "Lagerdatei"
    ''' <summary>
    ''' Longer title for choosing the stock file; t_FILE holds the one-word label for the same file.
    ''' </summary>
    Public Const t_Start_Lager As String = "PELLERIX Lite Lagerdatei auswählen"
    Public Const t_Oeffnen2 As String = "Öffnen"
    ''' <summary>
    ''' Opening has two captions, t_Oeffnen2 without dots and this one with them, and t_MenuItemOpen
    ''' gives a longer menu wording; t_NEU_ANLEGEN follows the dotted style.
    ''' </summary>
    Public Const t_SELECT As String = "Öffnen..."
    Public Const t_NEU_ANLEGEN As String = "Neu..."
    ''' <summary>
    ''' The button names in double angle brackets are literal text. They do not match t_SELECT or
    ''' t_NEU_ANLEGEN word for word, and renaming a button leaves this message unchanged.
    ''' </summary>
    Public Const t_Bitte_Lagerdatei_waehlen As String = "Keine Voreinstellung vorhanden. Bitte <<Wählen>> Sie eine vorhandene Datei aus oder erzeugen Sie mit <<Neu anlegen>> eine neue Datei!"

    Public Const t_Kann_Dateiname_nicht_schreiben As String = "Kann Dateiname nicht speichern"

    Public Const t_DemoData As String = "Lade Demo Datenbank"
    Public Const t_ZumKennenlernen As String = "Zum Kennenlernen"
    ''' <summary>
    ''' Heading only; the welcome body that belongs with it is t_TIPP_ERSTER_START2, which breaks
    ''' its first line with vbcrlf.
    ''' </summary>
    Public Const t_TIPP_ERSTER_START1 As String = "Tipps zum ersten Kennenlernen"

    'message box/ output
    Public Const t_TIPP_ERSTER_START2 As String = "Willkommen! Für den Einstieg:" & vbcrlf & "Probieren Sie im Verzeichnis /DATA unsere mitgelieferten Beispiele MUSTER.xml oder INVENTAR.xml. Verwenden Sie die Beispieldateien, um erste Erfahrungen zu sammeln"

    ''' <summary>
    ''' Built with &amp; from literals and vbCrLf, which still counts as a constant expression. The
    ''' two vbCrLf after the heading leave one empty line, and each numbered step then starts on its
    ''' own line.
    ''' </summary>
    Public Const t_LAGER_NEU_TIP1 As String = "Tipps für Ihr neues Lager:" & vbCrLf & vbCrLf & "1. Wählen Sie einen Dateinamen und Speicherort für Ihr Lager" & vbCrLf & "2. Legen Sie im Menü <<LISTEN>> Warengruppen und Lagerorte an." & vbCrLf & "3. Legen Sie Artikel an."

    Public Const t_MenuItemOpen As String = "Datei öffnen"
    Public Const t_MenuItemSave As String = "Datei speichern"
    Public Const t_MenuItemSaveAs As String = ""
    Public Const t_AnsichtToolStripMenuItem As String = ""
    Public Const t_InfoTextToolStripMenuItem As String = ""
    Public Const t_StatuszeileToolStripMenuItem As String = ""
    Public Const t_FarbenRefresh As String = ""
    Public Const t_StammDatenToolStripMenuItem As String = ""

    Public Const t_ArtikelDrucken As String = ""
    Public Const t_ArtikelDruckenPreview As String = ""

    ''' <summary>
    ''' Dialog title for picking an import file; t_ArtikelImport names the accepted formats, XLS and
    ''' CSV, as text only.
    ''' </summary>
    Public Const t_OeffneImportDatei As String = "Import Datei wählen"
    Public Const t_ArtikelImport As String = "Import XLS / CSV Artikeldaten"
    Public Const t_ImportSpalteError As String = "Spalte ArtNr nicht gefunden. Bitte lesen Sie das Handbuch zum Thema Artikel importieren"
    Public Const t_ImportArtNrFehlt As String = "Achtung Datenfehler: min. eine Artikel Nr nicht korrekt angegeben! Artikel wurde mit ArtNr XXXXXX importiert."

    ''' <summary>
    ''' t_AENDERN and t_Bearbeiten are different words; t_Korrektur further down holds exactly the
    ''' same text as t_Bearbeiten.
    ''' </summary>
    Public Const t_AENDERN As String = "Ändern"
    Public Const t_Bearbeiten As String = "Bearbeiten"
    Public Const t_ArtikelNummerAendern As String = "Artikelnummer ändern"
    Public Const t_AnzeigenToolStripMenuItem As String = ""
    Public Const t_BackupErstellen As String = "Backup erstellen"
    ''' <summary>
    ''' Warns that an existing backup is overwritten; t_Backup_OK is the text that reports the BAK
    ''' files created afterwards.
    ''' </summary>
    Public Const t_BackupJetztErstellen As String = "Backup Datei erstellen? Evtl vorhandene Backup Datei wird dabei überschrieben."
    Public Const t_WarengruppeToolStripMenuItem As String = ""
    Public Const t_BuchungsHistory As String = "Buchungs Historie"
    Public Const t_LagerwertToolStripMenuItem As String = "Lagerwerte"

    Public Const t_Wert As String = "Wert"

    Public Const t_LagerwertSummeAnzeigen As String = ""
    Public Const t_LagerwertEinzelwerteNeuBerechnen As String = ""
    Public Const t_MindestbestandToolStripMenuItem As String = "MinStockQty"

    Public Const t_ShowPrintingTable As String = ""

    Public Const t_ExtrasArtikelGenerator As String = ""
    Public Const t_Benutzerverwaltung As String = "Benutzerverwaltung"

    Public Const t_ExtrasShowLocking As String = ""
    Public Const t_ExtrasReloadConfig As String = "Konfiguration lesen"
    Public Const t_DelecteConfig As String = "Konfiguration löschen"
    Public Const t_DeleteSerial As String = "Serien Nummer löschen"

    Public Const t_DatensatzHinzu As String = "Datensatz hinzufügen"
    Public Const t_Datensatz As String = "Datensatz"
    ''' <summary>
    ''' Both captions say Auswählen (select), whatever the identifiers say.
    ''' </summary>
    Public Const t_Markieren As String = "Auswählen"
    Public Const t_MarkierenAlles As String = "Alle Auswählen"
    Public Const t_Suchen_Header As String = "Suchen"

    Public Const t_Buchen_Header As String = "Buchen"

    Public Const t_History_Details As String = "Buchungshistorie"

    Public Const t_Preise_Bestaende As String = "Preise, Bestände etc"
    Public Const t_Ertrag_Stueck As String = "Ertrag / Stück"
    Public Const t_Ertrag_Total As String = "Ertrag / Total"

    ''' <summary>
    ''' Captions for jumping to the start and the end; both begin with a lower-case letter.
    ''' </summary>
    Public Const t_An_Anfang As String = "an Anfang gehen"
    Public Const t_An_Ende As String = "ans Ende gehen"

    Public Const t_Bild_anlegen As String = "Bild wählen..."
    ''' <summary>
    ''' Window title with a colon after the program name; t_Neuen_Datensatz_eingeben uses the same
    ''' prefix with a different ending.
    ''' </summary>
    Public Const t_Header_Add_Satz As String = "PELLERIX-Lite: Datensatz Details"
    ''' <summary>
    ''' Starts lower case with no leading space, so a label placed before it needs its own
    ''' separator: t_Artikel &amp; " " &amp; t_Erforderlich gives "Artikel erforderlich!".
    ''' </summary>
    Public Const t_Erforderlich As String = "erforderlich!"

    Public Const t_Bitte_Art_Nr_eingeben As String = "Bitte geben Sie eine Artikelnummer ein!"

    Public Const t_Kann_Art_nicht_zufuegen1 As String = "Diesen Artikel kann ich nicht zufügen. Artikelnummer bereits vorhanden!"
    ''' <summary>
    ''' Ends in a colon with no space, like t_Bilderpfad_falsch, so an appended value touches it:
    ''' &amp; "-5" gives "Bestand zu gross oder falsch:-5".
    ''' </summary>
    Public Const t_Bestand_falsch As String = "Bestand zu gross oder falsch:"
    Public Const t_Bilderpfad_falsch As String = "Bilderpfad nicht vorhanden! Bitte anlegen:"

    ''' <summary>
    ''' The size 160x160 is advice inside the text; nothing in this class checks image dimensions.
    ''' </summary>
    Public Const t_Produktbild1 As String = "Produktbild wählen! Empfohlene Grösse: 160x160 Pixel"
    ''' <summary>
    ''' The required folder daten\Bilder appears only in this text and is not held in any separate
    ''' constant here.
    ''' </summary>
    Public Const t_Falscher_Bildpfad As String = "Unzulässiger Pfad! Unzulässige Bilddatei! Das Produktbild muss im Verzeichnis daten\Bilder liegen! Bitte lesen Sie im Zweifel das Handbuch!"

    ''' <summary>
    ''' The trailing space lets a target follow directly: t_Enable &amp; "Lager 2" gives "Freigeben
    ''' für Lager 2".
    ''' </summary>
    Public Const t_Enable As String = "Freigeben für "
    Public Const t_DatenSpeichern As String = "Möchten Sie die Daten speichern?"
    Public Const t_DateiBereitsOffen As String = "Es ist bereits eine Datei geöffnet!"

    Public Const t_MindestbestandPruefen As String = "BestandsCheck durchführen?"
    Public Const t_MindestbestandAutomatikHeader As String = "Mindestbestand Automatik"

    ''' <summary>
    ''' Here the tag comes after the sentence and reads INFO rather than ERROR; severity is visible
    ''' only in the text.
    ''' </summary>
    Public Const t_Datei_wird_bereits_bearbeitet As String = "Hinweis: Die gewünschte Datei wird bereits bearbeitet oder Sie besitzen nur Leserechte. Änderungen werden nicht gespeichert! #0099 INFO"
    Public Const t_Datei_enthaelt_fehlerhafte_Daten As String = "XML Artikeldatei enthält fehlerhafte Daten oder ist nicht lesbar:"

    ''' <summary>
    ''' Ends in a colon with no space, as does t_Datei_enthaelt_fehlerhafte_Daten, so an appended
    ''' file name follows the colon with no gap.
    ''' </summary>
    Public Const t_Datei_nicht_gefunden As String = "XML Artikeldaten: Datei nicht gefunden! Dubios:"
    Public Const t_Nichts_zu_speichern_Tabelle_leer As String = "Nichts zu speichern. Tabelle ist leer!"

    ''' <summary>
    ''' Points the user to Save As by its German wording; t_MenuItemSave holds only the plain save
    ''' caption.
    ''' </summary>
    Public Const t_Dateiname_noch_nicht_vergeben As String = "Dateiname noch nicht vergeben. Bitte wählen Sie Speichern unter..."
    Public Const t_Spalte_ausgeblendet_Suchen_geht_nicht As String = "Spalte ist ausgeblendet! Suchen nicht möglich."
    Public Const t_Suchen_Datensatz_nicht_gefunden As String = "Gewünschter Datensatz nicht (mehr) vorhanden!"
    ''' <summary>
    ''' The trailing space separates an appended path: &amp; "export.csv" gives "CSV Artikelexport
    ''' gespeichert in export.csv".
    ''' </summary>
    Public Const t_CSVArtikelexport_gespeichert As String = "CSV Artikelexport gespeichert in "
    Public Const t_Funktion_nicht_moeglich As String = "Funktion nicht möglich: "
    Public Const t_Liste_gesichert As String = "Liste gesichert!"

    ''' <summary>
    ''' A yes/no question worded for the case where more than one article is marked for relocation.
    ''' </summary>
    Public Const t_Mehrere_Artikel_Umlagern As String = "Achtung: es sind diverse Artikel für die Umlagerung markiert! Wollen Sie wirklich mehrere Artikel gleichzeitig umlagern?"
    Public Const t_FILTER_MENGE_EINGEBEN As String = "Bitte Filtermenge für Bestand eingeben:"
    ''' <summary>
    ''' The help is split into two constants, and neither contains a line break, so showing both
    ''' together needs one added between them. The &lt; &gt; = operators are only described here;
    ''' nothing in this class parses them.
    ''' </summary>
    Public Const t_Hilfe_Filter_Bestand1 As String = "Verwenden Sie < > = für Filter Mengen und Preise."
    Public Const t_Hilfe_Filter_Bestand2 As String = "Beispiel: <10 zeigt alle Bestände <10 Einheiten"

    Public Const t_Neuen_Datensatz_eingeben As String = "PELLERIX-Lite: Neuen Datensatz eingeben"
    ''' <summary>
    ''' Meant to surround a count: t_Demo_Version_max1 &amp; 25 &amp; t_Demo_Version_max2 gives
    ''' "Demoversion speichert maximal 25 Datensätze"; the trailing space here and the leading space
    ''' in max2 keep the number apart from the words.
    ''' </summary>
    Public Const t_Demo_Version_max1 As String = "Demoversion speichert maximal "
    Public Const t_Demo_Version_max2 As String = " Datensätze"
    Public Const t_Bitte_Upgrade_Vollversion As String = "Bitte führen Sie einen Upgrade auf die Vollversion durch!"

    Public Const t_SpecVersionLimit As String = "Ende der SPEZIAL Version erreicht! Bitte führen Sie einen Upgrade durch oder löschen Sie unbenutzte Artikel!"

    ''' <summary>
    ''' Ends in colon and space: &amp; "Werkzeug" gives "Neue Warengruppe aufgenommen: Werkzeug".
    ''' </summary>
    Public Const t_Neue_Warengruppe_aufgenommen As String = "Neue Warengruppe aufgenommen: "

    Public Const t_Datensatz_loeschen_Header As String = "Datensatz löschen"
    Public Const t_Loeschen_Verweigert As String = "User falsch. Löschen verweigert!"
    ''' <summary>
    ''' A single vbCrLf puts the warning on the line directly under the question, with no blank line
    ''' between them.
    ''' </summary>
    Public Const t_Wollen_Sie_Satz_loeschen As String = "Ausgewählte Datensätze dauerhaft entfernen?" & vbCrLf & "Achtung: der Vorgang kann nicht rückgängig gemacht werden!"

    ''' <summary>
    ''' E01 and E02 are part of the text. Both messages send the user to Extras - Optionen, so a
    ''' changed menu path has to be edited in both.
    ''' </summary>
    Public Const t_Ini_falsche_Werte As String = "E01. Achtung: Ihre Konfigurationsdatei enthält veraltete Tabellenfelder. Bitte wählen Sie Extras - Optionen, um eine neue Konfiguration anzulegen!"
    Public Const t_Ini_Spalten_falsch As String = "E02. Achtung: Ihre Konfigurationsdatei enthält veraltete Spaltennamen. Bitte wählen Sie Extras - Optionen, um eine neue Konfiguration anzulegen!"
    ''' <summary>
    ''' Ends in colon and space, so appended file names follow after one space; t_Daten_gespeichert
    ''' uses the same ending.
    ''' </summary>
    Public Const t_Backup_OK As String = "Daten gesichert. Erstellte BAK Files: "
    Public Const t_Daten_gespeichert As String = "Daten gespeichert in: "

    ''' <summary>
    ''' Hints 01 and 02 for the CONF file, and those further down for the LOG file, each start at
    ''' 01, so the number alone does not identify a message.
    ''' </summary>
    Public Const t_Conf_nicht_lesbar1 As String = "Hinweis 01: CONF Datei mit Warengruppen u. Lagerorten nicht vorhanden oder nicht lesbar!"
    Public Const t_Conf_nicht_lesbar2 As String = "Hinweis 02: CONF File enthält fehlerhafte Daten!"
    Public Const t_Conf_Schreibfehler As String = "Schreibfehler: Kann CONF Datei nicht schreiben!"

    Public Const t_Log_nicht_lesbar1 As String = "Hinweis 01: Historie LOG File nicht vorhanden oder nicht lesbar!"
    Public Const t_Log_nicht_lesbar2 As String = "Diese Version kann Ihre Historie LOG File nicht lesen: Datei zerstört oder fehlerhafte Daten! "
    ''' <summary>
    ''' Both write errors end in colon and space; the second stops after "Datei:", so whatever is
    ''' appended has to complete the sentence.
    ''' </summary>
    Public Const t_Log_Schreibfehler1 As String = "Schreibfehler 01: Kann LOG Datei nicht schreiben: "
    Public Const t_Log_Schreibfehler2 As String = "Schreibfehler 02: Kann LOG Datei: "

    Public Const t_Artikel_ohne_Bestand As String = "Artikel hat keinen Bestand. Abgang nicht möglich!"
    Public Const t_Zahlenfehler As String = "Zahlenfehler! Wert ungültig"

    Public Const t_Licenzdatei_fehler As String = "Lizenzdatei fehlerhaft!"
    Public Const t_LabelUser As String = "Benutzer"

    Public Const t_ProduktId As String = "Produkt ID"

    Public Const t_IdSpeichern As String = "ID speichern"
    Public Const t_UserNameneingeben As String = "Bitte einen Usernamen eingeben!"
    Public Const t_Zuerst_Artikeldatei_anlegen As String = "Bitte zuerst eine Artikeldatei anlegen oder öffnen!"

    ''' <summary>
    ''' Ends in a colon with no space, like t_DATEINAME_DATENQUELLEN and t_DATEINAME_BUCHUNGSDATEN,
    ''' so an appended file name touches the colon.
    ''' </summary>
    Public Const t_DATEINAME_LISTEN As String = "Dateiname für Listen:"
    Public Const t_HILFE_LISTEN As String = "Bearbeiten Sie hier Ihre zulässigen Warengruppen und Lagerorte! Sie müssen Warengruppen und Lagerorte zuerst definieren, bevor Sie diese an Artikel zuweisen können."

    Public Const t_AKTUELL As String = "Aktuell"
    Public Const t_NEU As String = "NEU"
    ''' <summary>
    ''' Close in meaning to t_Kann_Art_nicht_zufuegen1 but a separate string that also covers
    ''' renaming; editing one does not change the other.
    ''' </summary>
    Public Const t_KANN_ARTIKEL_NICHT_ZUFUEGEN As String = "Datensatz zufügen oder umbenennen nicht möglich. Artikel bereits in Datei!"

    Public Const t_Quelle_Ziel As String = "Quelle / VON"
    Public Const t_Schritt2_Lagerort As String = "ZIEL wählen, Umlagerung NACH..."

    ''' <summary>
    ''' Ends in a colon and no space, like t_BESTAND and t_AKTUELLER_LAGERWERT; t_VERFUEGBAR
    ''' directly below has no colon.
    ''' </summary>
    Public Const t_AKTUELL_ZUGEWIESEN As String = "Aktuell zugewiesen:"
    Public Const t_VERFUEGBAR As String = "Verfügbar"

    Public Const t_DRUCKEN As String = "Tabelle Drucken"

    ''' <summary>
    ''' One long paragraph with no line breaks, so wrapping depends entirely on the control that
    ''' shows it.
    ''' </summary>
    Public Const t_History_Info As String = "Diese Tabelle zeigt Ihnen die Übersicht aller Buchungen = Buchungshistorie. Sie können nach bestimmten Kriterien filtern, ausdrucken oder die Historie nach Bedarf löschen. Hierbei wird automatisch ein Backup erstellt und Sie erhalten eine neue (leere) Buchungshistorie."

    Public Const t_HISTORY_LOESCHEN As String = "Historie löschen"
    Public Const t_SIND_SIE_SICHER As String = "Wirklich löeschen? Sind Sie sicher?"
    Public Const t_SICHERHEITSABFRAGE_USER As String = "Sicherheitsabfrage - Bitte User eingeben:"

    ''' <summary>
    ''' Title for the message whose body is built from t_DEL_HISTORY1 to t_DEL_HISTORY4.
    ''' </summary>
    Public Const t_DEL_HISTORY_HEADER As String = "Historie gelöscht und gesichert"
    ''' <summary>
    ''' Joined around a bare file name: t_DEL_HISTORY1 &amp; "lager" &amp; t_DEL_HISTORY2 gives "Die
    ''' Historie LOG Datei lager.log wurde gelöscht ..."; because part 2 already starts with .log,
    ''' passing "lager.log" would show lager.log.log.
    ''' </summary>
    Public Const t_DEL_HISTORY1 As String = "Die Historie LOG Datei "
    Public Const t_DEL_HISTORY2 As String = ".log wurde gelöscht und mit Datum / Zeitangabe als .LOG.BAK Datei gesichert."
    ''' <summary>
    ''' Parts 3 and 4 are whole sentences with no leading space or line break, so joining them needs
    ''' a separator such as vbCrLf.
    ''' </summary>
    Public Const t_DEL_HISTORY3 As String = "Damit Ihre neue Historie lückenlos aufzeichnet, sollten Sie das Programm jetzt bitte verlassen und beim Beenden die Daten speichern."
    Public Const t_DEL_HISTORY4 As String = "Anschliessend können Sie das Programm dann wieder neu starten!"

    Public Const t_USER_FALSCH As String = "Usereingabe nicht akzeptiert. Historie nicht gelöscht."

    Public Const t_AKTUELLER_LAGERWERT As String = "Aktueller Lagerwert:"
    Public Const t_BESTAENDE As String = "Bestände:"
    Public Const t_ANZAHL_POSITIONEN As String = "Anzahl Positionen:"

    Public Const t_DATENQUELLEN As String = "Datenquellen"
    Public Const t_DATENQUELLEN_BEARBEITEN As String = "Datenquellen bearbeiten"
    Public Const t_DATENQUELLEN_SPERREN As String = "Datenquellen sperren"
    Public Const t_KONFIGURATOR As String = "Konfigurator!"
    Public Const t_DATEN_ZUM_BUCHEN As String = "Buchungsdaten"
    Public Const t_ARTIKEL_AUFNEHMEN As String = "Unbekannte Artikel neu anlegen"

    ''' <summary>
    ''' Ends in colon and space: &amp; "daten.err" gives "Kann ERR Datendatei nicht schreiben:
    ''' daten.err"; t_KANN_SRC_DATEI_NICHT_SCHREIBEN works the same way.
    ''' </summary>
    Public Const t_KANN_ERR_DATEI_NICHT_SCHREIBEN As String = "Kann ERR Datendatei nicht schreiben: "
    Public Const t_KANN_SRC_DATEI_NICHT_SCHREIBEN As String = "Kann SRC Datenquelle nicht schreiben: "

    ''' <summary>
    ''' Two wordings for missing data sources: the first sends the user to the configurator, the
    ''' second reports a transfer that could not start.
    ''' </summary>
    Public Const t_DATENQUELLEN_FEHLEN As String = "Sie haben noch keine Datenquellen angelegt. Bitte verwenden Sie den Konfigurator!"
    Public Const t_DATENQUELLEN_FEHLEN2 As String = "Transfer nicht möglich: Datenquellen fehlen!"
    Public Const t_KANN_DATEN_NICHT_IMPORTIEREN As String = "Lokale Datei kann nicht importiert werden!"

    Public Const t_TRANSFERTYP_UNBEKANNT As String = "Diese Transferart macht gar nichts! Die sollten Sie ändern!"
    ''' <summary>
    ''' Ends in colon and space, so an appended value follows after one space.
    ''' </summary>
    Public Const t_TRANSFERTYP_NICHT_IMPLEMENTIERT As String = "Die eingetragene Transferart ist derzeit nicht implementiert: "
    Public Const t_STIMMEN_DATUMZEIT As String = "Achtung: Stimmen Buchungs DATUM und ZEIT??? Falsche Daten beschädigen die Konsistenz Ihrer Artikelhistorie."
    Public Const t_BUCHUNGSVORGANG_STARTEN As String = "Soll der Buchungsvorgang gestartet werden?"
    Public Const t_DATUM_ZEIT_PRUEFEN As String = "Datum Zeit prüfen!"

    Public Const t_BUCHUNGSDATEN_FEHLERHAFT As String = "Schwerer Fehler: Artikelnummer ist keine Zahl oder das Feld ist nicht vorhanden! Die Integrität der Daten ist nicht gewährleistet. Buchungssatz fehlerhaft. Bitte korregieren oder löschen!"
    Public Const t_FEHLER_BUCHEN As String = "Fehler Buchen:"
    ''' <summary>
    ''' No space after the colon, so an appended value such as 12.30.00 reads "Falsches
    ''' Format:12.30.00".
    ''' </summary>
    Public Const t_FormatFehlerDatumZeit As String = "Datum / Zeit Angaben fehlerhaft. Falsches Format:"
    Public Const t_VorgangExit As String = "Buchungsvorgang abbrechen?"
    ''' <summary>
    ''' vbcrlf and vbCrLf name the same constant because Visual Basic identifiers ignore case; the
    ''' pair leaves one blank line before the warning.
    ''' </summary>
    Public Const t_DateKorrektur As String = "Zeit Werte korregieren: Von HH.MM.SS in HH:MM:SS?" & vbcrlf & vbCrLf & "Achtung: Nur verwenden, wenn Ihr Computer die Zeit mit Doppelpunkt trennt!"

    ''' <summary>
    ''' Members ending in _HD, here and in t_BUCHUNGSDATEN_OFFEN_HD, t_EXTERNE_DATEN_BEARBEITEN_HD
    ''' and t_FEHLERHAFTE_DATENQUELLEN_HD, are short titles sharing a stem with a longer text
    ''' constant.
    ''' </summary>
    Public Const t_BUCHUNGSKENNZEICHEN_UNBEKANNT As String = "Buchungskennzeichen unbekannt. Satz nicht verarbeitet!"
    Public Const t_BUCHUNGSKENNZEICHEN_UNBEKANNT_HD As String = "Unbekanntes Buchungskennzeichen"

    Public Const t_BUCHUNGSDATEN_OFFEN As String = "Es konnten nicht alle Datensätze gebucht werden. Unbekannte oder fehlerhafte Daten in Tabelle! Bitte prüfen und korregieren Sie gffs. die Daten."
    Public Const t_BUCHUNGSDATEN_OFFEN_HD As String = "Externe Daten buchen:"

    Public Const t_DATEINAME_DATENQUELLEN As String = "Dateiname Datenquellen:"
    Public Const t_DATENQUELLE_LOESCHEN As String = "Datenquelle löschen"
    Public Const t_DATEI_FEHLT As String = "Datei nicht vorhanden: "
    Public Const t_DATEINAME_BUCHUNGSDATEN As String = "Dateiname Buchungsdaten:"

    Public Const t_EXTERNE_DATEN_BEARBEITEN_HD As String = "Externe Daten bearbeiten"
    Public Const t_EXTERNE_DATEN_BEARBEITEN As String = "Löschen Externe Daten freigegeben!"
    Public Const t_FEHLERHAFTE_DATENQUELLEN_HD As String = "DataError Tabelle Datenquellen"
    ''' <summary>
    ''' Split into parts 1 and 2 with no line break in either, so showing them together needs a
    ''' separator between them.
    ''' </summary>
    Public Const t_FEHLERHAFTE_DATENQUELLEN1 As String = "Die Tabelle Datenquellen enthält fehlerhafte oder veraltete Transferarten!"
    Public Const t_FEHLERHAFTE_DATENQUELLEN2 As String = "Transferart wird auf UNBEKANNT gesetzt. Bitte tragen Sie die gewünschte Transferart ein!"
    Public Const t_UNBEKANNTE_DATEN_HINZUFUEGEN As String = "Buchen Inventur: Unbekannte Artikel in Artikelstamm aufnehmen?"
    ''' <summary>
    ''' Three numbered steps separated by single vbCrLf breaks; the button names in double angle
    ''' brackets are text only.
    ''' </summary>
    Public Const t_TRANSFER_HELP As String = "1. Legen Sie einmalig die Datenquellen fest, aus denen Sie Buchungsdaten importieren möchten" & vbCrLf & "2. Verwenden Sie den Button <<Transfer>>, um Buchungsdaten zu importieren" & vbCrLf & "3. Verwenden Sie den Button <<Buchen>>, um importierte Buchungsdaten mit Ihrem Lagerbestand abzugleichen."

    Public Const t_Daten_importieren As String = "Import Buchungsdaten"
    Public Const t_Artikeldaten_exportieren As String = "Export Artikeltabelle"
    Public Const t_Importieren_von_Datei As String = "Importieren aus Datei"
    Public Const t_Exportieren_nach_Datei As String = "Exportieren nach Datei"

    Public Const t_LokaleDatei As String = "Lokale Datei"

    ''' <summary>
    ''' Describes the display that shows who opened the file in exclusive read-write mode and when.
    ''' </summary>
    Public Const t_SHOWS_LOCK_OWNER As String = "Zeigt Infos, WER + WANN die Datei im RW Exclusiv Mode geöffnet hat und Veränderungen durchführen kann!"

    Public Const t_DetailsOeffnen As String = "Details öffnen"
    Public Const t_Save_Config As String = "Konfiguration beim Beenden speichern"
    Public Const t_ZahlenEinheiten As String = "Zahlen u. Einheiten"
    Public Const t_FELDER As String = "Felder"
    Public Const t_Feldname As String = "Feldname"
    ''' <summary>
    ''' The identifier says column text, but the value reads as current use; go by the value when
    ''' placing it.
    ''' </summary>
    Public Const t_Spaltentext As String = "Akt. Verwendung"
    Public Const t_Sichtbar As String = "Sichtbar"
    Public Const t_KOMPATIBLITAET As String = "Kompatibilität"
    Public Const t_Buchungsvorgaenge As String = "Buchungsfenster"
    Public Const t_Buchungsfenster As String = "Buchungsfenster / Button"
    Public Const t_BuchungsfensterEingaben As String = "Buchungsfenster Eingabefelder"
    Public Const t_DeaktiviertMarker As String = "Deaktiviert Artikel- u. Markerfarben"
    Public Const t_DruckspaltenDefinieren As String = "Druckspalten"
    ''' <summary>
    ''' The leading asterisk is part of the literal, so it appears wherever this footnote is shown.
    ''' </summary>
    Public Const t_Aenderungen_neu_starten As String = "* Änderungen erfordern Neustart der Software!"

    Public Const t_Neuanlage_Artikel As String = "Neuanlage Artikel"
    Public Const t_Automatische_ArtNr As String = "Automatische Artikel Nummer"
    Public Const t_Doppelte_ArtNr_erlauben As String = "Doppelte Artikel Nummer erlauben"

    Public Const t_Tabellenansicht As String = "Tabellenansicht"
    Public Const t_Detailansicht As String = "Detailansicht"
    Public Const t_DetailsAnsichtPrice As String = "Form Details: Tab Reiter Preise"
    Public Const t_Bei_Programmstart_pruefen As String = "Bei Programmstart BestandsCheck durchführen?"
    Public Const t_Programm_Verhalten As String = "Verhalten"
    Public Const t_Tabelle_ReadOnly As String = "Tabelle READ Only (Schreibschutz)"
    Public Const t_Einfache_Aenderung_Lagerort As String = "Einfache Änderung Lagerort erlauben"

    ''' <summary>
    ''' No As clause, unlike its neighbours; the value is still a string literal.
    ''' </summary>
    Public Const t_Fenster_Details_nach_Suche = "Fenster Details nach Suche anzeigen"
    Public Const t_Mengen_Automatik As String = "Mengenautomatik"
    Public Const t_Automatische_Menge As String = "Automatische Menge"
    Public Const t_Inventur_Differenzen_rechnen As String = "Inventur Differenzen berechnen"
    Public Const t_Ansicht_Menu_anpassen As String = "Ansicht Menüleiste anpassen"
    Public Const t_Lagerwert_in_Titelzeile As String = "Lagerwert in Titelzeile"
    Public Const t_Mindestbestand_in_Titelzeile As String = "BestandsCheck in Titelzeile"

    Public Const t_KONFIGURATION_SPEICHERN_HD As String = "Konfiguration speichern"
    Public Const t_KONFIG_EXISTS_UEBERSCHREIBEN As String = "Configdatei bereis vorhanden. Überschreiben?"
    Public Const t_KONFIG_SCHREIBFEHLER As String = "Schreibfehler: Kann Konfigurationsdatei nicht schreiben"

    Public Const t_INFO_SOFTWARE As String = "Klein, komfortabel, leistungsfähig: Artikel-, Produkt- und Lagerverwaltung mit frei einstellbaren Features und Feldern. Bitte entnehmen Sie ausführliche Beschreibungen, Infos und Dokumentationen dem Internet, siehe unten."
    Public Const t_Stammdaten As String = "Stammdaten"
    Public Const t_Buchung As String = "Buchung"

    Public Const t_RECHNUNG_VORGANG As String = "Rechnung/Lieferschein"
    Public Const t_BESTAND As String = "Bestand IST:"

    Public Const t_BUCHEN_FEHLER_HD As String = "Buchen nicht möglich"
    Public Const t_MENGE_FEHLT As String = "Menge fehlt!"

    ''' <summary>
    ''' Leading and trailing spaces sit between the article and the amount: "Schraube" &amp;
    ''' t_INVENTUR_FEHLMENGE &amp; 3 gives "Schraube Fehlmenge: 3"; t_INVENTUR_UEBERSCHUSS has the
    ''' same spacing.
    ''' </summary>
    Public Const t_INVENTUR_FEHLMENGE As String = " Fehlmenge: "
    Public Const t_INVENTUR_UEBERSCHUSS As String = " Überschuss: "

    ''' <summary>
    ''' The six labels differ only in their digit, so building one as "Freifeld" &amp; n &amp; ": "
    ''' gives the same text for n from 1 to 6; for n = 4 it equals t_FREIFELD4.
    ''' </summary>
    Public Const t_FREIFELD1 As String = "Freifeld1: "
    Public Const t_FREIFELD2 As String = "Freifeld2: "
    Public Const t_FREIFELD3 As String = "Freifeld3: "
    Public Const t_FREIFELD4 As String = "Freifeld4: "
    Public Const t_FREIFELD5 As String = "Freifeld5: "
    Public Const t_FREIFELD6 As String = "Freifeld6: "

    Public Const t_Programm_License As String = "Programmlizenz:"
    Public Const t_Aktueller_Artikel As String = "Akt. Artikel"

    ''' <summary>
    ''' A notice rather than an error: it says the directory is missing and will be created, while
    ''' the next string reports that creating it failed.
    ''' </summary>
    Public Const t_STUECKLISTEN_DIRECTORY_WIRD_ANGELEGT As String = "Stücklisten Directory nicht vorhanden. Wird angelegt!"

    Public Const t_KANN_STUECKLISTEN_DIRECTORY_NICHT_ANLEGEN As String = "#25550 ERROR. Kann Stücklisten Directory nicht anlegen! Abbruch!"
    Public Const t_KANN_PARTLIST_NICHT_SCHREIBEN As String = "#25552 ERROR. Kann Stückliste nicht schreiben!"
    Public Const t_KANN_PARTLIST_NICHT_LESEN As String = "#25554 ERROR. Kann Stückliste nicht lesen!"
    Public Const t_KEIN_ZUGRIFF_AUF_PARTLIST As String = "Kein Zugriff auf Stückliste!"
    ''' <summary>
    ''' Ends in colon and space, so the unknown article number follows after one space.
    ''' </summary>
    Public Const t_PARTLIST_UNBEKANNTER_ARTIKEL As String = "Hinweis: Unbekannter Artikel in Stückliste: "
    Public Const t_PARTLIST_UNBEKANNTER_ARTIKEL_EXIT As String = "Fehlerhafter Artikel in Stückliste. Abbruch!"
    Public Const t_PARTLIST_LOESCHEN As String = "Stückliste für diesen Artikel löschen?"
    Public Const t_PARTLIST_BUCHEN As String = "Stückliste buchen"

    Public Const t_PARTLIST_EINGABE As String = "Stückliste Eingabe"
    Public Const t_PING_ERROR As String = "HOST Computer nicht erreichbar!"

    Public Const t_WEBVIEWER_START_FRAGE As String = "Ihr Computer benötigt Zugang zum Internet, um diese Funktion zu verwenden. Fortsetzen?"
    Public Const t_SuchenVorschlagen As String = "Suchen: Automatisch vorschlagen"
    Public Const t_BuchenZusatzeingaben As String = "Buchen: Zusatzeingaben aktiveren"
    ''' <summary>
    ''' vbCrlf twice, the same constant regardless of case, leaves a blank line before the tip.
    ''' </summary>
    Public Const t_Historie_Drucken_Abfrage As String = "Wollen Sie die Historie ausdrucken?" & vbCrlf & vbCrlf & "Tipp: Sie können die Ansicht filtern und z.B. die Historie nur für bestimmte Artikel oder Aktionen drucken."

    Public Const t_Installierte_Module As String = "Installierte Module"
    Public Const t_QuickSelect As String = "Schnellwahl"

    Public Const t_TabelleAutomatischAnpassen As String = "Tabelle automatisch anpassen"
    Public Const t_QuickSelect_Ini_Fehlt As String = "Datei Tastenbelegung nicht vorhanden. Verwende Standard!"
    ''' <summary>
    ''' Restricting the feature to Premium Mode happens only in this text; no member of this class
    ''' encodes that restriction.
    ''' </summary>
    Public Const t_QuciSelect_Hilfe As String = "Über die Schnellwahl Tasten können Sie bestimmte Filter hinterlegen, um schnell auf Artikel oder Artikelgruppen zuzugreifen. Tastenbeschriftung und Funktion frei definierbar. Nur im Premium Mode verfügbar!"
    Public Const t_Modul_nicht_installiert As String = "#8900 ERROR. Modul nicht installiert!"
    ''' <summary>
    ''' The trailing space separates the target: t_Umlagerung_An &amp; "Halle 2" gives "Umlagerung
    ''' an Halle 2".
    ''' </summary>
    Public Const t_Umlagerung_An As String = "Umlagerung an "

    Public Const t_Menge_zu_gross As String = "Menge zu gross!"
    Public Const t_Artikel_Freigeben As String = "Neuen Lagerort freigeben"
    Public Const t_MengeEingabenUmlagern As String = "Menge festlegen"

    Public Const t_Mengenverwaltung_Hilfe As String = "Zur Verwendung von Umlagerung - Lagerplatzverwaltung bitte: a) Handbuch lesen und b) die Funktion innerhalb von Extras / Optionen aktivieren!"

    Public Const t_Menge_Falsch As String = "Menge Umlagerung fehlt oder falscher Wert!"
    Public Const t_Unterlager As String = "Lagerplatzverwaltung aktivieren"
    Public Const t_LagerplatzVerwaltung As String = "Lagerplatzverwaltung"
    ''' <summary>
    ''' Describes % at the start or end as a wildcard; the example in the text, %tee%, carries it at
    ''' both ends.
    ''' </summary>
    Public Const t_Wildcards_Verwenden As String = "Verwenden Sie % für Wildcard (beliebige Zeichenkette) am Anfang oder Ende! Beispiel: %tee% findet Eistee, Bergteenager etc"
    Public Const t_Modul_Umlagerung_deaktiv As String = "Modul Umlagerung nicht aktiviert!"

    Public Const t_Dynamic_List_Scanner_HD As String = "Dyn. List Scanner"
    ''' <summary>
    ''' After one vbCrLf the closing question stands on its own line, following the warning that
    ''' existing lists are overwritten.
    ''' </summary>
    Public Const t_Dynamic_List_Scanner_Info As String = "Artikel Datei nach verwendeten LAGERORTEN und WARENGRUPPEN scannen und Listen automatisch aufbauen? Achtung: Ihre bisherigen Listen für Lagerorten und Warengruppen werden dadurch überschrieben!" & vbCrLf & "Scannvorgang Starten?"
    Public Const t_Dynamic_List_Scann_Ok As String = "Scan beendet! Listen Lagerorte und Warengruppen wurden neu aufgebaut."
    Public Const t_Programm_Beenden As String = "Anwendung beenden?"
    ''' <summary>
    ''' Starts with a space so it can follow a field name: "Lagerort" &amp;
    ''' t_Fehlt_Verarbeitung_Nicht_Moeglich gives "Lagerort fehlt. Verarbeitung nicht möglich!".
    ''' </summary>
    Public Const t_Fehlt_Verarbeitung_Nicht_Moeglich As String = " fehlt. Verarbeitung nicht möglich!"

    ''' <summary>
    ''' Single labels from t_Datum to t_Lagerort_Vorgang_Kunde, none with a trailing colon, so they
    ''' fit as column or field headers.
    ''' </summary>
    Public Const t_Datum As String = "Datum"
    Public Const t_Zeit As String = "Zeit"
    Public Const t_Aktion As String = "Aktion"
    Public Const t_Vorgang As String = "Vorgang"
    Public Const t_Id_Kst As String = "ID / Kst"
    Public Const t_BuchungsTyp As String = "Buchungstyp"
    Public Const t_Lagerort_Vorgang_Kunde As String = "Lagerort / Vorgang / Kunde"
    ''' <summary>
    ''' Colon with no trailing space, so a delimiter character appended directly sits against it.
    ''' </summary>
    Public Const t_Bitte_Trennzeichen_Waehlen As String = "Trennzeichen / Delimiter:"
    Public Const t_Remove_Last_Delimiter As String = "Entferne letzten Delimiter"
    Public Const t_Export_Kopfzeile As String = "Kopfzeile exportieren"

    Public Const t_Nicht_verfuegbar_in_Demo As String = "Feature nicht verfügbar in Demoversion oder Modul nicht installiert! Sorry."
    Public Const t_GroupboxCaclHilfe As String = "Die Anzeige für automatische Berechnungen können Sie über Extras / Optionen im Tab LAYOUT ausschalten. Ebenso können Sie dort den ganzen Tab Preise entfernen, wenn Sie diese Funktionen nicht benötigen!"
    Public Const t_Module_Benutzerverwaltung_nicht_installiert As String = "Modul Benutzerverwaltung nicht installiert!"
    ''' <summary>
    ''' Two vbcrlf leave a blank line between the notice and the question, which then runs as one
    ''' paragraph.
    ''' </summary>
    Public Const t_Benutzerdatei_nicht_verwendet_Frage_Anlegen As String = "Es existiert noch keine USR Benutzerverwaltung für diese Lager-/Artikeldatei!" & vbcrlf & vbcrlf & "Soll die Benutzerverwaltung für diese Lagerdatei aktiviert werden? Hinweis: Sie müssen sich fortan mit ihrem Benutzernamen und Passwort einloggen, um Ihre Lagerdatei weiter verwenden zu können. Diese Abfrage erscheint nur einmal."
    ''' <summary>
    ''' These three end in a numeric tag followed by ERROR or INFO; only that last word separates
    ''' the refusal from the two granted cases.
    ''' </summary>
    Public Const t_User_hat_keine_Berechtigung As String = "User hat keine Berechtigung zum Öffnen dieser Datei! #1305121038 ERROR"
    Public Const t_User_RW_Rechte As String = "Prüfung Benutzerrechte: Read Write! Benutzer erhält RW Schreib- UND Leserechte #1305121039 INFO"
    Public Const t_LAN_Viewer_Only As String = "Prüfung Benutzerrechte: Read Only! Der Benutzer erhält NUR Leserechte #1305121040 INFO"
    Public Const t_Benutzerverwaltung_Header As String = "Benutzer mit Schreib UND Leserechten:"
    Public Const t_Schnellsuche As String = "Schnellsuche..."
    Public Const t_Ignorieren As String = "Ignorieren"
    Public Const t_Ersetzen As String = "Ersetzen (Space)"
    Public Const t_Hochkommata As String = "Text in Anführungszeichen"
    Public Const t_Historie_wird_nicht_angepasst As String = "Hinweis: Änderungen gelten nur für neue Buchungen. Alte Historieneinträge werden nicht verändert. Wir empfehlen mit einer neuen Historie zu arbeiten!"
    Public Const t_Weitere_Filter As String = "Weitere Filter..."
    Public Const t_DELETE As String = "Gelöscht"
    Public Const t_IMPORT As String = "Importiert"
    Public Const t_Dezimalstellen As String = "Währung Dezimalstellen"
    Public Const t_Dezimalstellen2 As String = "Bestand Dezimalstellen"
    Public Const t_RecentLastFiles As String = "Zuletzt geöffnete Dateien"
    Public Const t_WarnungNegativBestand As String = "Warnung negativer Bestand bei Abgang"
    Public Const t_NegativerBestand As String = "Achtung: negativer Bestand erreicht!"
    Public Const t_BitteDatenzeilenMarkieren As String = "Bitte gewünschte Datenzeile(n) durch Mausklick in Zeilenkopf (ganz links) markieren!"
    Public Const t_BittenNeuenWertEingeben As String = "Neue Warengruppe auswählen:"
    ''' <summary>
    ''' Starts with a space so it follows a count: 5 &amp; t_DatensatzAendernOk gives "5 Datensätze
    ''' ändern! OK?".
    ''' </summary>
    Public Const t_DatensatzAendernOk As String = " Datensätze ändern! OK?"
    Public Const t_Artikeltabelle As String = "Kopie der Artikeltabelle (für Schnellbuchen): "
    Public Const t_Buchungsdaten As String = "Buchungsdatei für Eingabedaten: "
    Public Const t_FalschesZeitformat As String = "Datenproblem im LOG File: Datum im Datensatz kann nicht erkannt werden."

    ''' <summary>
    ''' The limit of three records exists only inside this literal; no member of this class holds it
    ''' as a number.
    ''' </summary>
    Public Const t_DemoGrenze3 As String = "Sorry - aber die Demoversion importiert nur max 3 Datensätze. Fortfahren?"
    ''' <summary>
    ''' Same text as t_Bearbeiten, so code that compares captions cannot tell the two apart.
    ''' </summary>
    Public Const t_Korrektur As String = "Bearbeiten"
    Public Const t_Warengruppen As String = "Warengruppen"
    Public Const t_Lagerorte As String = "Lagerorte"
    Public Const t_Lieferanten As String = "Lieferanten"
    Public Const t_ArtikelVorlagen As String = "Artikel Vorlagen"
    Public Const t_t_BuchungsVorlagen As String = "Buchungs Vorlagen"
    Public Const t_LeereListe As String = "Keine Daten vorhanden, Liste leer!"
    Public Const t_VorlagenLeer As String = "Vorlagenliste enthält keine Einträge! Möchten Sie Vorlagen anlegen?"
    ''' <summary>
    ''' Starts with a space after the record count: 12000 &amp; t_HistorieGrossWarnung gives "12000
    ''' Datensätze in der Historie!", followed by a line break and the warning.
    ''' </summary>
    Public Const t_HistorieGrossWarnung As String = " Datensätze in der Historie!" & vbCrLf & "Sie haben ziemlich viele Datensätze in Ihrer Historie! Große Volumina können Ihre Datenintegrität beeinträchtigen. Wir empfehlen die Historie zu verkleinern oder kaufen Sie unsere Lagerverwaltung mit SQL Datenbank! Weiter mit OK."
    Public Const t_NullBestandloeschen As String = "Löschen Bestand 0 (NULL)"
    Public Const t_SpalteUnbekannt As String = "Spalte oder Wert unbekannt!"
    Public Const t_WerteBeiEndeSpeichern As String = "Werte bei Beenden speichern?"
    Public Const t_UserFileExistiertNicht As String = "User File existiert nicht. Wird nun angelegt!"
    Public Const t_UserFileFalsch As String = "Falsches USR File Format! Bitte USR File löschen und Benutzerverwaltung neu starten."
    Public Const t_MarkierteEintraegeloeschen As String = "Markierte Einträge löschen?"
    ''' <summary>
    ''' Two vbCrLf leave a blank line before the closing sentence.
    ''' </summary>
    Public Const t_RegLicenseFehlt As String = "Lizenz Infos REGLICENSE.DAT nicht gefunden: Das Programm startet im Demo Modus!" & vbCrLf & vbCrLf & "Viel Spaß beim Ausprobieren."
    Public Const t_BenutzerverwaltungWirdBearbeitet As String = "Benutzerverwaltung wird gerade bearbeitet. Bitte probieren Sie es später wieder!"
    Public Const t_WertErmitteln As String = "Wert ermitteln"
    Public Const t_ArtikelWaehlen As String = "Bitte zuerst Artikel in Tabelle auswählen! (Markieren)"
    Public Const t_ArtikelImportStarten As String = "Daten Import nun starten?" & vbCrLf & "Achtung: Der Vorgang kann nicht rückgängig gemacht werden! Import bitte nicht unterbrechen und bis zum Ende warten. Der Datenimport kann einige Zeit dauern."
    Public Const t_EintragMarkieren As String = "Bitte gewünschten Eintrag markieren!"


    Public Const t_ModulNichtVorhanden As String = "Zusatz Modul nicht vorhanden oder nicht archiviert!"

    Public Const t_VerschluesselungAktivieren As String = "Verschlüsselung aktivieren"
    Public Const t_VerschluesselungAusschalten As String = "Verschlüsselung ausschalten (?)"
    Public Const t_SecurityBereitsActiviert As String = "Security Mode Verschlüsselung für diese Datei bereits aktiviert!"
    Public Const t_SecurityActivierenFuer As String = "Security Verschlüsselung aktivieren für: "
    ''' <summary>
    ''' AES appears only in this text; nothing in the class selects or configures a cipher.
    ''' </summary>
    Public Const t_SecurityActiviertfuer As String = "AES Security Verschlüsselung nun gestartet. Bitte sicherstellen, dass alle Benutzer das Programm neu starten!"

    Public Const t_BitteSecurityPasswordeingeben As String = "Bitte Security Password für diese Datei eingeben:"
    Public Const t_SecurityAusgeschaltet As String = "Verschlüsselung nun ausgeschaltet!"
    Public Const t_EingabeFehlerhaft As String = "Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden!"

    Public Const t_Directory As String = "Directory / Speicherort"
    Public Const t_PELLERIXInfotext As String = "Bitte nicht vergessen: Sie müssen Artikel- und Buchungsdaten als Externe Datenquellen einrichten! Unter Externe Daten - Datenquellen."
    Public Const t_SpeicherortArtikeldatei As String = "Speicherort Artikeldatei"
    Public Const t_SpeicherortBuchungsdaten As String = "Speicherort Buchungsdaten"
    Public Const t_StartErfassungsvorgang As String = "Start Buchungsvorgang"
    Public Const t_StartExternDaten As String = "Datenimport / Externe Daten"
    Public Const t_KonfiguratorFestlegen As String = "Konfigurator. Art der Datenübertragung festlegen"
    Public Const t_SelectAktion As String = "Wählen..."
    Public Const t_NeuenWertEingegben As String = "Bitte neuen Wert eingeben:"
    Public Const t_LagerortUebernehmen As String = "Lagerort übernehmen"
    Public Const t_BuchungUnterschreitetMBM As String = "Buchung unterschreitet Mindestbestand"
    Public Const t_Fortfahren As String = "Fortfahren?"
    Public Const t_Warenscheine As String = "Protokolle/Warenscheine"
    Public Const t_AbgaengePlural As String = "Abgänge / Entnahmen"
    Public Const t_ZugaengePlural As String = "Zugänge / Anlieferungen"
    Public Const t_UmlagerungenPlural As String = "Umlagerungen"
    Public Const t_InventurenPlural As String = "Inventuren"
    Public Const t_Zeitraum As String = "Zeitraum"
    Public Const t_AktJahr As String = "Akt Jahr"
    Public Const t_FilterAnpassen As String = "Filter anpassen"
    ''' <summary>
    ''' The vbCrLf splits this caption over two lines, so a control that shows it needs room for
    ''' both.
    ''' </summary>
    Public Const t_ShowAlles1 As String = "Alle Warenbewegungen" & vbCrLf & "im gewählten Zeitraum"
    Public Const t_WeiterOhneFilter As String = "Weiter OHNE Filter"
    Public Const t_Warenbewegungen As String = "Zeige Warenbewegungen"
    Public Const t_Monat As String = "Monat"
    Public Const t_Tag As String = "Tag"
    Public Const t_Daten As String = "Daten"

    Public Const t_BarcodePrintingHeader As String = "Direkter Barcode Druck für TSPL / EPL / ZPL (c) kompatible Drucksysteme!"
    Public Const t_TemplateDateiFehlt As String = "Template Datei fehlt oder falsch:"
    Public Const t_BarcodeDrucken As String = "Barcode Etikett drucken"

    Public Const t_SQLUserEntfernen As String = "Alle aktiven Benutzereinträge zurückgesetzt. Bitte Anwendung schliessen und neu starten!"

    Public Const t_SindSieSicher As String = "Sind Sie sicher?"
    Public Const t_SQL_INI_Fehlt As String = "#1610100901 ERROR. SQL INI Datei nicht vorhanden!"
    ''' <summary>
    ''' Ends in colon and space, so an appended count reads "... Aktuell erlaubt: 3".
    ''' </summary>
    Public Const t_MaxUserErreicht As String = "#1610100912 ERROR. Sorry: Maximale Anzahl Benutzer erreicht! Sie benötigen einen Upgrade für mehr Benutzer. Aktuell erlaubt: "
    Public Const t_SQLTableEnthaeltDaten As String = "#1610100947 ERROR. SQL Tabelle enthält bereits Daten! Vorgang wird abbgebrochen."
    Public Const t_DatensatzGesperrt As String = "#1610101005 ERROR. Datensatz in Bearbeitung! Sie können keine Änderungen durchführen. Bitte probieren Sie es später erneut."

    Public Const t_FatalesProblem As String = "Was auch immer Sie getan haben: Das war nicht so gut!"
    Public Const t_SQL_Transfer_OK As String = "Transfer vollzogen! Bitte Anwendung neu mit SQL Anmeldung starten!"
    Public Const t_Funktion_nur_fuer_XML As String = "Diese Funktion kann nur mit XML Dateien verwendet werden!"
    ''' <summary>
    ''' Question, blank line, then the warning paragraph, from two vbCrLf.
    ''' </summary>
    Public Const t_SQL_Server_Erforderlich As String = "Artikel- und Logdateien nach SQL übertragen?" & vbCrLf & vbCrLf & "Achung: Sie benötigen einen SQL Datenbankserver mit entsprechend konfigurierten leeren Tabellen, um diesen Vorgang richtig abzuschließen. Sie sollten wissen, was Sie tun, andernfalls brechen Sie den Vorgang jetzt ab!"
    ''' <summary>
    ''' Ends with a space so an appended file name is separated from the word Datei.
    ''' </summary>
    Public Const t_AnzahlSeriennummernFehlt As String = "#1610100915 ERROR. Anzahl Seriennummern fehlt in Datei "
    Public Const t_KeinZugriffSQLArbeitsverzeichnis As String = "#1610100935 ERROR: Kein Zugriff auf SQL Arbeitsverzeichnis!"

    Public Const t_MarkierteDateiExistiertNicht As String = "Markierte Datei existiert nicht. Eintrag aus Liste entfernen?"
    Public Const t_XMLDateiNichtGueltig As String = "Diese XML Datenbank enthält veraltete Feldnamen. Verwenden Sie das Programm <<DataKonverter1602.exe>>, um die Datenbank zu konvertieren. Bitte README ab Version 1.15.0 lesen!!! #8847 ERROR"
    ''' <summary>
    ''' Identifier with ä; references must use that same character, since Visual Basic ignores case
    ''' but not accents.
    ''' </summary>
    Public Const t_MarkierteDatensätze As String = "Markierte Datensätze"
    Public Const t_Statistik As String = "Statistik"
    Public Const t_SummenErrechnen As String = "Summen berechen"
    Public Const t_Auswertung As String = "Statistik / Auswertung"
    Public Const t_SuchenFinden As String = "Suchen & Finden"
    Public Const t_ModulNichtVerfuegbar As String = "Gewähltes Modul nicht verfügbar! #1610091954 ERROR"
    Public Const t_Haeufigkeit As String = "Häufigkeit"
    Public Const t_BitteWerteEingeben As String = "Bitte Werte eingeben!"
    Public Const t_Automenge As String = "Automenge"
    Public Const t_Anfangsbestand As String = "Anfangsbestand"
    ''' <summary>
    ''' No As clause from here to t_FTP_Ping_Error; this value ends in a space so that a file name
    ''' can follow.
    ''' </summary>
    Public Const t_Keine_Daten_Empfangen = "Keine Daten erhalten oder Datei nicht vorhanden! "
    Public Const t_Fehler_Beim_Loeschen = "Fehler beim Löschen. Kann Datei nicht auf Zielsystem löschen!"
    Public Const t_Datei_Nicht_Gesendet = "Datei nicht gesendet!"
    Public Const t_FTP_Ping_Error = "**PING Error** Zielsystem im Netzwerk nicht erreichbar!"
    ''' <summary>
    ''' Public Shared without ReadOnly and without As, so it is an Object field rather than a
    ''' constant. It is read at runtime, and any code can reassign it, which then affects every
    ''' later reader in the same process.
    ''' </summary>
    Public Shared File_NoUserMarker = "_NOUSER.TXT"
    ''' <summary>
    ''' Same kind of field as File_NoUserMarker; both values begin with an underscore and end in
    ''' .TXT in capitals.
    ''' </summary>
    Public Shared File_AutoStartSQL = "_AUTOSTARTSQL.TXT"
End Class
End Namespace
