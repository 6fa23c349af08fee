''' <summary>
''' Holds the program's interface text in four languages and applies the selected set to the forms.
''' Language fills the shared TL table once: the row is the language (0 English, 1 Dutch, 2 German,
''' 3 French) and the column is the phrase number. Every other routine only reads TL(Taal, n), so
''' Language must run before them and Taal must stay between 0 and 3. Language_Main relabels the
''' main form, relabels the debug and address-list forms when their open flags are set, and ends by
''' calling FrmMain.BriraTraconf. Language_Color and Language_CentralSetup serve their own forms and
''' are not reached from Language_Main. Besides setting captions, Language_Main resets Com_Interface
''' to 0 when no port is open.
''' </summary>
Module Module2
    ''' <summary>
    ''' Row selector for TL. As a Byte it can never be negative, but any value above 3 makes every
    ''' TL(Taal, n) lookup throw IndexOutOfRangeException. Its default of 0 selects the English row
    ''' until something assigns it.
    ''' </summary>
    Public Taal As Byte  'Selected language
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 4 rows by 115 phrase columns (0 to 114). Every
    ''' cell is Nothing until Language runs. A phrase number names the same meaning in every row, so
    ''' callers pick a column once and Taal decides the language.
    ''' </summary>
    Public TL(3, 114) As String  'Language Lines
    ''' <summary>
    ''' Assigns every cell of TL from literal text and reads no other state, so calling it again
    ''' only rewrites the same values. Each line fills one phrase column for all four rows in the
    ''' order English, Dutch, German, French. A new phrase therefore needs four assignments here and
    ''' a larger second bound on TL.
    ''' </summary>
    Public Sub Language()  'All Language Lines

        ' Phrase 0 becomes the main window's title in Language_Main.
        TL(0, 0) = "BriraTra Module SV Settings " : TL(1, 0) = "BriraTra Module SV Instellingen " : TL(2, 0) = "BriraTra Module SV Einstellungen " : TL(3, 0) = "BriraTra Module SV Réglage "
        TL(0, 1) = "Load SV's" : TL(1, 1) = "Laad SV's" : TL(2, 1) = "SV's laden" : TL(3, 1) = "Charger SV's"
        TL(0, 2) = "Save SV's" : TL(1, 2) = "Bewaar SV's" : TL(2, 2) = "SV's speichern" : TL(3, 2) = "Sauvegarder SV's"
        TL(0, 3) = "Debug" : TL(1, 3) = "Debug" : TL(2, 3) = "Debug" : TL(3, 3) = "Debug"
        TL(0, 4) = "Address List" : TL(1, 4) = "Adres Lijst" : TL(2, 4) = "Adressenliste" : TL(3, 4) = "Liste d'adresses"
        TL(0, 5) = "SV colors" : TL(1, 5) = "SV Kleuren" : TL(2, 5) = "SV Färben" : TL(3, 5) = "SV Couleurs"
        TL(0, 6) = "Info" : TL(1, 6) = "Info" : TL(2, 6) = "Info" : TL(3, 6) = "Info"
        TL(0, 7) = "Exit" : TL(1, 7) = "Einde" : TL(2, 7) = "Ende" : TL(3, 7) = "Fin"
        TL(0, 8) = "Language" : TL(1, 8) = "Taal" : TL(2, 8) = "Sprache" : TL(3, 8) = "Langue"
        TL(0, 9) = "Port Definition" : TL(1, 9) = "Poort Definitie" : TL(2, 9) = "Pforte Definition" : TL(3, 9) = "Porte définition"
        TL(0, 10) = "Input" : TL(1, 10) = "Ingang" : TL(2, 10) = "Eingang" : TL(3, 10) = "Entrée"
        TL(0, 11) = "Block Detection Active Low" : TL(1, 11) = "Blok Detectie Actief Laag" : TL(2, 11) = "Block Kontakt Aktiv Lage" : TL(3, 11) = "Détection Bloc actif faible"
        TL(0, 12) = "Block Detection Active High" : TL(1, 12) = "Blok Detectie Actief Hoog" : TL(2, 12) = "Block Kontakt Aktiv Hohe" : TL(3, 12) = "Détection Bloc actif élevée"
        ' Phrases 13 and 27 both mean On, but the French text differs ("Mar" versus "Marche").
        ' Phrase 13 captions the compact On/Off buttons and 27 the longer numbered state labels,
        ' so swapping the numbers changes the French display. Phrases 28 and 53 are the matching
        ' pair for Off.
        TL(0, 13) = "On" : TL(1, 13) = "Aan" : TL(2, 13) = "Ein" : TL(3, 13) = "Mar"
        TL(0, 14) = "Module Settings" : TL(1, 14) = "Module Instellingen" : TL(2, 14) = "Module Einstellungen" : TL(3, 14) = "Réglage de Module"
        TL(0, 15) = "not supported" : TL(1, 15) = "niet ondersteund" : TL(2, 15) = "nicht understützt" : TL(3, 15) = "non soutenus"
        TL(0, 16) = "Direct" : TL(1, 16) = "Direct" : TL(2, 16) = "Direkt" : TL(3, 16) = "Direct"
        TL(0, 17) = "Toggle Switch" : TL(1, 17) = "Omschakelaar" : TL(2, 17) = "Umschalter" : TL(3, 17) = "Inverseur"
        TL(0, 18) = "Push Button Active Low" : TL(1, 18) = "Drukknop Actief Laag" : TL(2, 18) = "Druckknopf Aktiv Lage" : TL(3, 18) = "Poussoir actif faible"
        TL(0, 19) = "Push Button Active High" : TL(1, 19) = "Drukknop Actief Hoog" : TL(2, 19) = "Druckknopf Aktiv Hohe" : TL(3, 19) = "Poussoir actif élevée"
        TL(0, 20) = "Switch Point Feedback" : TL(1, 20) = "Schakelaar Wissel Terugmelding" : TL(2, 20) = "Zurückmeldung Weichenschalter" : TL(3, 20) = "Rétroaction commutateur d'aiguillage"
        TL(0, 21) = "Contact 1 Point Feedback" : TL(1, 21) = "Contact 1 Wissel Terugmelding" : TL(2, 21) = "Zurückmeldung Weichekontakt 1" : TL(3, 21) = "Rétroaction contact d'aiguillage 1"
        TL(0, 22) = "Contact 2 Point Feedback" : TL(1, 22) = "Contact 2 Wissel Terugmelding" : TL(2, 22) = "Zurückmeldung Weichekontakt 2" : TL(3, 22) = "Rétroaction contact d'aiguillage 2"
        TL(0, 23) = "Output" : TL(1, 23) = "Uitgang" : TL(2, 23) = "Ausgang" : TL(3, 23) = "Sortie"
        TL(0, 24) = "Block Occupancy" : TL(1, 24) = "Blok Bezetmelding" : TL(2, 24) = "Block Belegmeldung" : TL(3, 24) = "Occupation Bloc"
        TL(0, 25) = "Blinking" : TL(1, 25) = "Knipper" : TL(2, 25) = "Blinken" : TL(3, 25) = "Clignote"
        TL(0, 26) = "Rate" : TL(1, 26) = "Snelheid" : TL(2, 26) = "Frequenz" : TL(3, 26) = "fréquence"
        TL(0, 27) = "On" : TL(1, 27) = "Aan" : TL(2, 27) = "Ein" : TL(3, 27) = "Marche"
        TL(0, 28) = "Off" : TL(1, 28) = "Uit" : TL(2, 28) = "Aus" : TL(3, 28) = "Arrêt"
        TL(0, 29) = "Train" : TL(1, 29) = "Trein" : TL(2, 29) = "Zug" : TL(3, 29) = "Train"
        TL(0, 30) = "Direction" : TL(1, 30) = "Richting" : TL(2, 30) = "Richtung" : TL(3, 30) = "Direction"
        TL(0, 31) = "4 Way Port" : TL(1, 31) = "4 Wegs Poort" : TL(2, 31) = "4 Wege Pforte" : TL(3, 31) = "Porte à 4 voies"
        TL(0, 32) = "Fixed Contact" : TL(1, 32) = "Vast Contact" : TL(2, 32) = "Festkontakt" : TL(3, 32) = "Contact Fixe"
        TL(0, 33) = "Pulse Contact" : TL(1, 33) = "Puls Contact" : TL(2, 33) = "Pulskontakt" : TL(3, 33) = "Contact à impulsion"
        TL(0, 34) = "Address" : TL(1, 34) = "Adres" : TL(2, 34) = "Adresse" : TL(3, 34) = "Adresse"
        TL(0, 35) = "Configuration" : TL(1, 35) = "Configuratie" : TL(2, 35) = "Konfiguration" : TL(3, 35) = "Configuration"
        TL(0, 36) = "Value" : TL(1, 36) = "Getal" : TL(2, 36) = "Werte" : TL(3, 36) = "Nombre"
        TL(0, 37) = "Clear Slot" : TL(1, 37) = "Wis Slot" : TL(2, 37) = "Lösch Slot" : TL(3, 37) = "Effacer Slot"
        TL(0, 38) = "Read" : TL(1, 38) = "Lezen" : TL(2, 38) = "Lesen" : TL(3, 38) = "Lire"
        TL(0, 39) = "Write" : TL(1, 39) = "Schrijven" : TL(2, 39) = "Schreiben" : TL(3, 39) = "Écrire"
        TL(0, 40) = "Fix Code for Push Buttons" : TL(1, 40) = "Vaste Code voor Drukknoppen" : TL(2, 40) = "Festkode für Druckknopf " : TL(3, 40) = "Code fixe pour les poussoirs"
        TL(0, 41) = "Alternating Code for Push Buttons" : TL(1, 41) = "Wisselende Code voor Drukknoppen" : TL(2, 41) = "Wechselnde Kode für Druckknopf " : TL(3, 41) = "Code changeant pour les poussoirs"
        TL(0, 42) = "Pic version" : TL(1, 42) = "PIC versie" : TL(2, 42) = "PIC Version" : TL(3, 42) = "PIC version"
        TL(0, 43) = "Read All" : TL(1, 43) = "Lees Alles" : TL(2, 43) = "Alles lesen" : TL(3, 43) = "Tout lire"
        TL(0, 44) = "Write All" : TL(1, 44) = "Schrijf Alles" : TL(2, 44) = "Alles schreiben" : TL(3, 44) = "Tout écrire"
        TL(0, 45) = "Clear" : TL(1, 45) = "Wissen" : TL(2, 45) = "Wischen" : TL(3, 45) = "Effacer"
        TL(0, 46) = "LB version:" : TL(1, 46) = "LB versie:" : TL(2, 46) = "LB Version:" : TL(3, 46) = "LB version:"
        ' Phrases 47 and 48 are one-letter abbreviations of Read and Write in each language: R/W
        ' in English, L/S in Dutch and German, L/E in French. They fit the narrow per-port buttons
        ' and the train-number write button.
        TL(0, 47) = "R" : TL(1, 47) = "L" : TL(2, 47) = "L" : TL(3, 47) = "L"
        TL(0, 48) = "W" : TL(1, 48) = "S" : TL(2, 48) = "S" : TL(3, 48) = "E"
        TL(0, 49) = "Intellibox not found" : TL(1, 49) = "Intellibox niet gevonden" : TL(2, 49) = "Intellibox nicht gefunden" : TL(3, 49) = "Intellibox non trouvés"
        TL(0, 50) = "LocoBuffer not found" : TL(1, 50) = "LocoBuffer niet gevonden" : TL(2, 50) = "LocoBuffer nicht gefunden" : TL(3, 50) = "LocoBuffer non trouvés"
        TL(0, 51) = "Contact" : TL(1, 51) = "Contact" : TL(2, 51) = "Kontakt" : TL(3, 51) = "Contact"
        TL(0, 52) = "Refresh Slot Status" : TL(1, 52) = "Vernieuw Slot Status" : TL(2, 52) = "Slot Status aktualisieren" : TL(3, 52) = "Actualiser l'état du Slot"
        TL(0, 53) = "Off" : TL(1, 53) = "Uit" : TL(2, 53) = "Aus" : TL(3, 53) = "Arrêt"
        TL(0, 54) = "Read SV 0+1+2" : TL(1, 54) = "Lees SV 0+1+2" : TL(2, 54) = "SV 0+1+2 lesen" : TL(3, 54) = "Lire SV 0+1+2"
        TL(0, 55) = "Read all SV's" : TL(1, 55) = "Lees alle SV's" : TL(2, 55) = "Alle SV's lesen" : TL(3, 55) = "Lire toutes les SV's"
        TL(0, 56) = "Write new address in module" : TL(1, 56) = "Schrijf nieuw adres in module" : TL(2, 56) = "Neu adresse in Module schreiben" : TL(3, 56) = "Écrire nouvelle adresse dans module"
        TL(0, 57) = "Write all SV's" : TL(1, 57) = "Schrijf alle SV's" : TL(2, 57) = "Alle SV's Schreiben" : TL(3, 57) = "Écrire toutes les SV's"
        TL(0, 58) = "Clear all SV Registers" : TL(1, 58) = "Wis alle SV Registers" : TL(2, 58) = "Alle SV Register Wischen" : TL(3, 58) = "Effacer toutes les registres SV's"
        TL(0, 59) = "!!! Initialize PIC !!!" : TL(1, 59) = "!!! Initialiseren PIC !!!" : TL(2, 59) = "!!! Initialisieren PIC !!!" : TL(3, 59) = "!!! Initialiser PIC !!!"
        TL(0, 60) = "Contact Indicator: " : TL(1, 60) = "Contact Indicator: " : TL(2, 60) = "Kontaktmelder: " : TL(3, 60) = "Indicateur de Contact: "
        TL(0, 61) = "Red/Round" : TL(1, 61) = "Rood/Rond" : TL(2, 61) = "Rot/Rund" : TL(3, 61) = "Rouge/Rond"
        TL(0, 62) = "Green/Straight" : TL(1, 62) = "Groen/Recht" : TL(2, 62) = "Grun/Recht" : TL(3, 62) = "Verte/Droit"
        TL(0, 63) = "Color of SV registers" : TL(1, 63) = "Kleur van SV registers" : TL(2, 63) = "Farben von SV Register" : TL(3, 63) = "Coleur de registres des SV's"
        TL(0, 64) = "Correct SV value in PIC" : TL(1, 64) = "Juiste SV waarde in PIC" : TL(2, 64) = "Richtige SV Werte in PIC" : TL(3, 64) = "Valeur SV correcte dans PIC"
        TL(0, 65) = "Correct SV value written in PIC" : TL(1, 65) = "Juiste SV waarde geschreven in PIC" : TL(2, 65) = "Richtige SV Werte geschrieben in PIC" : TL(3, 65) = "Valeur SV écrit correcte dans PIC"
        TL(0, 66) = "Wrong SV value in PIC" : TL(1, 66) = "Verkeerde SV waarde in PIC" : TL(2, 66) = "Falsche SV Werte in PIC" : TL(3, 66) = "Valeur SV fautive dans PIC"
        TL(0, 67) = "Changed SV value" : TL(1, 67) = "Veranderde SV waarde" : TL(2, 67) = "Änderte SV Werte" : TL(3, 67) = "Valeur SV changer"
        TL(0, 68) = "Wrong SV value" : TL(1, 68) = "Verkeerde SV waarde" : TL(2, 68) = "Falsche SV Werte" : TL(3, 68) = "Valeur SV fautive"
        TL(0, 69) = "Wrong SV value from file" : TL(1, 69) = "Verkeerde SV waarde van bestand" : TL(2, 69) = "Falsche SV Werte von Bestand" : TL(3, 69) = "Valeur SV fautive dans le file"
        TL(0, 70) = "Correct SV value from file" : TL(1, 70) = "Juiste SV waarde van bestand" : TL(2, 70) = "Richtige SV Werte von Bestand" : TL(3, 70) = "Valeur SV correcte dans le file"
        TL(0, 71) = "Not used code in SV" : TL(1, 71) = "Niet gebruikte code in SV" : TL(2, 71) = "Nicht verwendeter Kode in SV" : TL(3, 71) = "Code non utilisé au SV"
        TL(0, 72) = "Feedback of Booster input" : TL(1, 72) = "Terugmelding van Booster ingang" : TL(2, 72) = "Zurückmeldung von Booster Eingang" : TL(3, 72) = "Rétroaction du Booster entrée"
        TL(0, 73) = "Feedback of Booster output" : TL(1, 73) = "Terugmelding van Booster uitgang" : TL(2, 73) = "Zurückmeldung von Booster Ausgang" : TL(3, 73) = "Rétroaction du Booster sortie"
        TL(0, 74) = "On-Off Booster output" : TL(1, 74) = "Aan-Uit Booster uitgang" : TL(2, 74) = "Ein-Aus Booster Ausgang" : TL(3, 74) = "Marche-Arrêt Booster sortie"
        TL(0, 75) = "Indirect" : TL(1, 75) = "Indirect" : TL(2, 75) = "Indirekt" : TL(3, 75) = "Indirect"
        TL(0, 76) = "Code" : TL(1, 76) = "Code" : TL(2, 76) = "Kode" : TL(3, 76) = "Code"
        TL(0, 77) = "Print" : TL(1, 77) = "Afdrukken" : TL(2, 77) = "Drucken" : TL(3, 77) = "Imprimer"
        TL(0, 78) = "Settings" : TL(1, 78) = "Instellingen" : TL(2, 78) = "Einstellungen" : TL(3, 78) = "Arrangements"
        TL(0, 79) = "Push Button" : TL(1, 79) = "Drukknop" : TL(2, 79) = "Druckknopf" : TL(3, 79) = "Poussoir"
        TL(0, 80) = "Position" : TL(1, 80) = "Positie" : TL(2, 80) = "Position" : TL(3, 80) = "Position"
        TL(0, 81) = "Next Slot" : TL(1, 81) = "Volgende Slot" : TL(2, 81) = "Nächsten Slot" : TL(3, 81) = "Prochain Slot"
        TL(0, 82) = "Speed" : TL(1, 82) = "Snelheid" : TL(2, 82) = "Geschwindigkeit" : TL(3, 82) = "Vitesse"
        TL(0, 83) = "No Module with this Address or Answer time expired" : TL(1, 83) = "Geen Module met dit Adres of Antwoord tijd verstreken" : TL(2, 83) = "Kein Modul mit dieser Adresse oder Antwortzeit vergeht" : TL(3, 83) = "Pas de module avec cette adresse ou le temps de répondre a expiré"
        ' Multi-line messages are built with vbCrLf, so the text breaks at the same points
        ' wherever it is shown. Phrases 103 and 104 follow the same pattern: 103 is 104 with an
        ' extra leading "or" line, for use after another message.
        TL(0, 84) = "Before running this program" & vbCrLf & "deinstall old BriraTra configuration Program" & vbCrLf & "'Control Panel' - 'Add or remove Programs'" : TL(1, 84) = "Alvorens dit programma in werking te stellen" & vbCrLf & "desinstalleer oud BriraTra configuratieprogramma" & vbCrLf & "'Configuratiescherm' - 'Software'" : TL(2, 84) = "Bevor dieses Programm laufen gelassen wird" & vbCrLf & "muss das alte BriraTra Konfiguration Programm desinstallieren" & vbCrLf & "'Systemsteuerung' - 'Programme ändern oder entfernen'" : TL(3, 84) = "Avant mettre en marche ce programme" & vbCrLf & "il faut d'abord désinstallée le vieux programme de configuration du BriraTra" & vbCrLf & "'Écran de configuration' - 'le logiciel'"
        TL(0, 85) = "Double addresse for Servo in this Module" : TL(1, 85) = "Dubbel adres voor Servo in deze Module" : TL(2, 85) = "Doppeltes adresse für Servo in diesem Modul" : TL(3, 85) = "Double addresse pour le servo dans ce module"
        TL(0, 86) = "Block Off Delay" : TL(1, 86) = "Blok Uit Vertraging" : TL(2, 86) = "Block Aus Verspätung" : TL(3, 86) = "Retard de Arrêt Bloc"
        TL(0, 87) = "Port not used" : TL(1, 87) = "Poort niet gebruikt" : TL(2, 87) = "Pforte nicht benutzt" : TL(3, 87) = "Porte non utilisée"
        TL(0, 88) = "Double Input" : TL(1, 88) = "Dubbele Ingang" : TL(2, 88) = "Doppelter Eingang" : TL(3, 88) = "Double entrée"
        TL(0, 89) = "No connection" : TL(1, 89) = "Geen connectie" : TL(2, 89) = "Kein Anschluss" : TL(3, 89) = "Pas de connection"
        TL(0, 90) = "Special Ports" : TL(1, 90) = "Speciale Poorten" : TL(2, 90) = "Spezielle Pforte" : TL(3, 90) = "Ports Spéciaux"
        TL(0, 91) = "Unused Port address" : TL(1, 91) = "Niet gebruikt poort adres" : TL(2, 91) = "Nicht benutzte Pforte Adresse" : TL(3, 91) = "Porte adresse non utilisé"
        TL(0, 92) = "Check All Inputs" : TL(1, 92) = "Check Alle Ingangen" : TL(2, 92) = "Check Alle Eingänge" : TL(3, 92) = "Vérifiez Toutes les Entrée"
        TL(0, 93) = "Check Block and Point Feedbacks" : TL(1, 93) = "Check Blok en Wissel Terugmeldingen" : TL(2, 93) = "Check Block und Weichen Zurückmeldungen" : TL(3, 93) = "Vérifiez Bloc et Rétroaction l'aiguillage"
        TL(0, 94) = "Check Block Feedbacks" : TL(1, 94) = "Check Blok Terugmeldingen" : TL(2, 94) = "Check Block Zurückmeldungen" : TL(3, 94) = "Vérifiez Bloc Occupation"
        TL(0, 95) = "Input Status by Power-ON" : TL(1, 95) = "Ingang Status bij Power-ON" : TL(2, 95) = "Eingang Status auf Power-ON" : TL(3, 95) = "Etat d'entrée à Power ON"
        TL(0, 96) = "use JP1 for this Module" : TL(1, 96) = "gebruik JP1 voor deze Module" : TL(2, 96) = "Gebrauch JP1 für diese Module" : TL(3, 96) = "Utiliser JP1 pour ce Module "
        TL(0, 97) = "LocoRCD Address 81/1 only with INIT Module" : TL(1, 97) = "LocoRCD Adres 81/1 alleen met INIT van Module" : TL(2, 97) = "LocoRCD Adresse 81/1 nur mit INIT Module" : TL(3, 97) = "Adresse LocoRCD 81/1 uniquement avec Module INIT"
        TL(0, 98) = "Light intensity" : TL(1, 98) = "Licht intensiteit" : TL(2, 98) = "Lichtintensität" : TL(3, 98) = "Intensité lumineuse"
        TL(0, 99) = "Block Display LocoView" : TL(1, 99) = "Blok Display LocoView" : TL(2, 99) = "Block Display LocoView" : TL(3, 99) = "Bloc d'affichage LocoView"
        TL(0, 100) = "No or insufficient Booster Info" : TL(1, 100) = "Geen of onvoldoende Booster Info" : TL(2, 100) = "Nicht oder unzureichend Booster-Info" : TL(3, 100) = "Pas ou pas suffisamment d'informations de Booster"
        TL(0, 101) = "Missing Railsync" : TL(1, 101) = "Ontbrekende Railsync" : TL(2, 101) = "Fehlende Railsync" : TL(3, 101) = "Railsync Manquant"
        TL(0, 102) = "Booster Switched OFF" : TL(1, 102) = "Booster Uitgeschakeld" : TL(2, 102) = "Booster Ausgeschaltet" : TL(3, 102) = "Booster s'éteint"
        TL(0, 103) = "or" & vbCrLf & "Short circuit" & vbCrLf & "or" & vbCrLf & "Wrong Railsync" & vbCrLf & "or" & vbCrLf & "Not connected to Loconet-B" : TL(1, 103) = "of" & vbCrLf & "Kortsluiting" & vbCrLf & "of" & vbCrLf & "Verkeerde Railsync" & vbCrLf & "of" & vbCrLf & "Niet verbonden met Loconet-B" : TL(2, 103) = "oder" & vbCrLf & "Kurzschluss" & vbCrLf & "oder" & vbCrLf & "Falsche Railsync" & vbCrLf & "oder" & vbCrLf & "Keine Verbindung mit Loconet-B" : TL(3, 103) = "ou" & vbCrLf & "Court circuit" & vbCrLf & "ou" & vbCrLf & "Mauvais Railsync" & vbCrLf & "ou" & vbCrLf & "Pas relié à Loconet-B"
        TL(0, 104) = "Short circuit" & vbCrLf & "or" & vbCrLf & "Wrong Railsync" & vbCrLf & "or" & vbCrLf & "Not connected to Loconet-B" : TL(1, 104) = "Kortsluiting" & vbCrLf & "of" & vbCrLf & "Verkeerde Railsync" & vbCrLf & "of" & vbCrLf & "Niet verbonden met Loconet-B" : TL(2, 104) = "Kurzschluss" & vbCrLf & "oder" & vbCrLf & "Falsche Railsync" & vbCrLf & "oder" & vbCrLf & "Keine Verbindung mit Loconet-B" : TL(3, 104) = "Court circuit" & vbCrLf & "ou" & vbCrLf & "Mauvais Railsync" & vbCrLf & "ou" & vbCrLf & "Pas relié à Loconet-B"
        TL(0, 105) = "Train Influenced" : TL(1, 105) = "Trein beïnvloeding" : TL(2, 105) = "Zug beeinflusst" : TL(3, 105) = "Influencé sur marche du Train"
        TL(0, 106) = "Train Direction Change" : TL(1, 106) = "Trein Richting veranderen" : TL(2, 106) = "Änderung Zug Richtung" : TL(3, 106) = "Changement Direction du train"
        TL(0, 107) = "Slow down and Pull-up delay" : TL(1, 107) = "Afrem- en optrek vertraging" : TL(2, 107) = "Verlangsamen und Verzögerung    hochziehen" : TL(3, 107) = "Retard de freinage et d'accélération"
        TL(0, 108) = "Wait Time" : TL(1, 108) = "Wacht Tijd" : TL(2, 108) = "Wartezeit" : TL(3, 108) = "Le temps d’attente"
        TL(0, 109) = "Speed Stop/Idle" : TL(1, 109) = "Snelheid Stop/Idle" : TL(2, 109) = "Geschwindigkeit Stop/Idle" : TL(3, 109) = "Vitesse Stop/Idle"
        ' Phrase 110 keeps the opcode text 0xBD the same in every row; only the word after it is
        ' translated.
        TL(0, 110) = "0xBD Answer" : TL(1, 110) = "0xBD Antwoord" : TL(2, 110) = "0xBD Antwort" : TL(3, 110) = "0xBD Résponse"
        TL(0, 111) = "Signals" : TL(1, 111) = "Signalen" : TL(2, 111) = "Signale" : TL(3, 111) = "Signaux"
        TL(0, 112) = "New/Select train" : TL(1, 112) = "Nieuw/Selecteren trein" : TL(2, 112) = "Neu/auswählen Zug" : TL(3, 112) = "Nouveau/Sélectionner train"
        TL(0, 113) = "Loading..." : TL(1, 113) = "Bezig met laden..." : TL(2, 113) = "Wird geladen..." : TL(3, 113) = "Chargement..."
        TL(0, 114) = "No Central or Unknown" : TL(1, 114) = "Geen Centrale of Onbekend" : TL(2, 114) = "Keine Zentrale oder unbekannte" : TL(3, 114) = "Pas de Centrale ou inconnue"
    End Sub
    ''' <summary>
    ''' Reassigns every caption it touches from row Taal of TL each time it runs, so it can be
    ''' called again after Taal changes and nothing stale remains. It assumes Language has already
    ''' filled TL and that FrmMain's controls exist.
    ''' </summary>
    Public Sub Language_Main()  'All Language Lines on Main Form

        ' The window title is phrase 0 as written, including its trailing space.
        FrmMain.Text = TL(Taal, 0)

        'File Menu.
        FrmMain.mnuLoad.Text = TL(Taal, 1)
        FrmMain.mnuSave.Text = TL(Taal, 2)
        FrmMain.mnuPrint.Text = TL(Taal, 77)
        'View menu
        FrmMain.mnuDebug.Text = TL(Taal, 3)
        FrmMain.mnuList.Text = TL(Taal, 4)
        'Help menu
        FrmMain.mnuAbout.Text = TL(Taal, 6)
        FrmMain.mnuExit.Text = TL(Taal, 7)
        FrmMain.mnuLanguage.Text = TL(Taal, 8)

        'Input Types
        FrmMain.Frame2.Text = TL(Taal, 9)
        FrmMain.Label1_0.Text = TL(Taal, 11)
        Label1(01).Text = TL(Taal, 12)
        ' Label1 and Label2 are indexed without a form prefix. The index decides which caption
        ' slot receives which phrase, so reordering these lines does not matter but changing an
        ' index moves text to another control.
        Label1(19).Text = TL(Taal, 16)
        Label1(20).Text = TL(Taal, 75)
        Label1(21).Text = TL(Taal, 76)
        Label1(02).Text = TL(Taal, 17)
        Label1(03).Text = TL(Taal, 18)
        Label1(04).Text = TL(Taal, 19)
        Label1(14).Text = TL(Taal, 20)
        Label1(15).Text = TL(Taal, 21)
        Label1(16).Text = TL(Taal, 22)

        'Output Types
        Label1(23).Text = TL(Taal, 16) & " " & TL(Taal, 76)
        ' Output captions join two phrases with a space. With Taal 2, the line above reads "Direkt
        ' Kode" and this one reads "Indirekt Kode". The next two lines repeat the same pair for
        ' two more captions.
        Label1(26).Text = TL(Taal, 75) & " " & TL(Taal, 76)
        Label1(28).Text = TL(Taal, 16) & " " & TL(Taal, 76)
        Label1(29).Text = TL(Taal, 75) & " " & TL(Taal, 76)
        Label1(18).Text = TL(Taal, 88)

        'Port Num
        Label2(14).Text = TL(Taal, 10)
        ' The input, output and address headings reuse phrases 10, 23 and 34, which also label
        ' other parts of the form.
        Label2(15).Text = TL(Taal, 23)
        Label2(16).Text = TL(Taal, 34)

        'Block Occupancy
        Label1(05).Text = TL(Taal, 24)
        Label1(22).Text = TL(Taal, 99)
        ' PicVer.Text is compared with the number 200, so its text is converted to a number and
        ' must be numeric when this runs. At 200 or above (e.g. 210), Label3_2 shows the
        ' untranslated word "Display"; below that (e.g. 150), it shows the Blinking phrase 25.
        If FrmMain.PicVer.Text >= 200 Then
            FrmMain.Label3_2.Text = "Display"
        Else : FrmMain.Label3_2.Text = TL(Taal, 25)
        End If

        ' The same threshold drives Label4: 200 or more selects Light intensity (98), anything
        ' lower selects Rate (26). This keeps the caption pair consistent with Label3_2 for a
        ' given PicVer.
        If FrmMain.PicVer.Text >= 200 Then
            FrmMain.Label4.Text = TL(Taal, 98)
        Else : FrmMain.Label4.Text = TL(Taal, 26)
        End If
        ' The prefixes 1 and 2 number the two states. With Taal 3, these four captions read "1 -
        ' Marche", "1 - Arrêt", "2 - Marche" and "2 - Arrêt", using phrases 27 and 28 rather than
        ' the shorter 13 and 53.
        Label1(06).Text = "1 - " & TL(Taal, 27)
        Label1(07).Text = "1 - " & TL(Taal, 28)
        Label1(08).Text = "2 - " & TL(Taal, 27)
        Label1(09).Text = "2 - " & TL(Taal, 28)

        'Switch Point
        FrmMain.Label4wayPort.Text = TL(Taal, 31)
        ' Phrase 31 and phrase 32 label the switch-point settings; the pulse-contact phrase 33 is
        ' not assigned anywhere in this routine.
        FrmMain.Label3_0.Text = TL(Taal, 32)

        'Reading and Writing
        Label2(0).Text = TL(Taal, 35)
        ' Both value captions share phrase 36, and the -1 and -2 suffixes tell them apart, e.g.
        ' "Getal-1" and "Getal-2" with Taal 1.
        Label2(1).Text = TL(Taal, 36) & "-1"
        Label2(2).Text = TL(Taal, 36) & "-2"
        Label2(20).Text = TL(Taal, 38)
        Label2(19).Text = TL(Taal, 39)
        FrmMain.PushButtonCode_0.Text = TL(Taal, 40)
        FrmMain.PushButtonCode_1.Text = TL(Taal, 41)

        'Module nr. and Address
        Label2(11).Text = TL(Taal, 42)
        ' Both captions reuse phrase 34, so the module number and module address fields show
        ' identical text in every language.
        Label2(12).Text = TL(Taal, 34)     'Module Nr.
        Label2(18).Text = TL(Taal, 34)     'Module Address

        'Read / Write all
        FrmMain.ReadAll.Text = TL(Taal, 43)
        ' The three bulk-action buttons are captioned here; their tooltips are set further down
        ' from separate phrases 55, 57 and 58.
        FrmMain.WriteAll.Text = TL(Taal, 44)
        FrmMain.Clear.Text = TL(Taal, 45)


        'LB version and Type
        FrmMain.LBversion_0.Text = TL(Taal, 46)


        ' An Int16 counter is enough for the range 0 to 16, which covers 17 read and write
        ' buttons.
        Dim i As Int16
        ' Index 0 receives only the R/W letters. Ports 1 to 16 also get an On/Off test-button
        ' caption and a call to FrmMain.ToolTipText for that port.
        For i = 0 To 16
            SingleRead(i).Text = TL(Taal, 47)  'R
            SingleWrite(i).Text = TL(Taal, 48)  'W
            If i > 0 Then
                ' Testbutton2Modus(i) holds each port's current test state, and the caption
                ' follows it. After a language switch, a port in the True state shows phrase 13
                ' and any other port shows phrase 53.
                If Testbutton2Modus(i) Then
                    Testbutton2(i).Text = TL(Taal, 13)  'On
                Else : Testbutton2(i).Text = TL(Taal, 53)  'Off
                End If

                ' Runs once for each port from 1 to 16 in the same pass, after that port's
                ' test-button caption is set.
                FrmMain.ToolTipText(i)
            End If
        Next

        ' Both servo address captions reuse phrase 34, the same text as the module number and
        ' address captions above.
        Label2(13).Text = TL(Taal, 34)     'Address (Servo)
        Label2(21).Text = TL(Taal, 34)     'Address (Servo 4-pos)

        'Feedback Port Address
        Label1(25).Text = TL(Taal, 51) & " 1"
        ' Contact captions append a digit to phrase 51, e.g. "Kontakt 1" and "Kontakt 2" with Taal
        ' 2. Label1(24) and Label1(27) below take the short Off phrase 53.
        Label1(30).Text = TL(Taal, 51) & " 1"
        Label1(32).Text = TL(Taal, 51) & " 2"
        Label1(31).Text = TL(Taal, 51) & " 2"
        Label1(24).Text = TL(Taal, 53)
        Label1(27).Text = TL(Taal, 53)

        'Booster Information
        FrmMain.Label6_0.Text = TL(Taal, 72)
        FrmMain.Label6_1.Text = TL(Taal, 73)
        FrmMain.Label6_2.Text = TL(Taal, 74)

        'Servo speed Read
        FrmMain.Label7_3.Text = TL(Taal, 82)
        'Block Off Delay
        FrmMain.LabelBlockDelay.Text = TL(Taal, 86)
        'Port not Used
        Label1(17).Text = TL(Taal, 87)

        'SetBit when check feedback by Power ON
        FrmMain.Option21_0.Text = TL(Taal, 92)
        ' The three option captions and the power-on checkbox caption come from consecutive
        ' phrases 92 to 95.
        FrmMain.Option21_1.Text = TL(Taal, 93)
        FrmMain.Option21_2.Text = TL(Taal, 94)
        FrmMain.CheckFeedback.Text = TL(Taal, 95)
        FrmMain.Label16.Text = TL(Taal, 96)

        'Signals
        FrmMain.Label18_0.Text = TL(Taal, 105)
        ' The signal captions use consecutive phrases 105 to 108 in the same order as the Label18
        ' suffixes 0 to 3.
        FrmMain.Label18_1.Text = TL(Taal, 106)
        FrmMain.Label18_2.Text = TL(Taal, 107)
        FrmMain.Label18_3.Text = TL(Taal, 108)

        'ToolTips on Main Form
        FrmMain.ToolTip1.SetToolTip(SingleRead(0), TL(Taal, 54))
        FrmMain.ToolTip1.SetToolTip(FrmMain.ReadAll, TL(Taal, 55))
        ' Tooltips go only on the index-0 read and write buttons and the bulk buttons. The index-0
        ' buttons act on the module as a whole: "Read SV 0+1+2" and "Write new address in module".
        ' The per-port buttons keep just their letters.
        FrmMain.ToolTip1.SetToolTip(SingleWrite(0), TL(Taal, 56))
        FrmMain.ToolTip1.SetToolTip(FrmMain.WriteAll, TL(Taal, 57))
        FrmMain.ToolTip1.SetToolTip(FrmMain.Clear, TL(Taal, 58))
        FrmMain.ToolTip1.SetToolTip(FrmMain.Init, TL(Taal, 59))

        'Other forms open, change language
        If frmDebug_open Then  'Debug Window
            Language_Debug()
        End If

        If frmList_open Then  'List Window
            Language_List()
        End If

        'All other
        FrmMain.frmModule.Text = TL(Taal, 14)
        ' MPcb1 and CLose_Renamed both reuse the Exit phrase 7.
        FrmMain.MPcb1.Text = TL(Taal, 7)
        ' The "MultiPort " prefix is not translated; with Taal 1, these read "MultiPort Lezen" and
        ' "MultiPort Schrijven".
        FrmMain.MPread.Text = "MultiPort " & TL(Taal, 38)
        FrmMain.MPwrite.Text = "MultiPort " & TL(Taal, 39)
        FrmMain.Label9.Text = TL(Taal, 10)
        FrmMain.Label10.Text = TL(Taal, 23)
        FrmMain.SpecialPorts.Text = TL(Taal, 90)
        FrmMain.SlotStatusButton.Text = TL(Taal, 52)
        FrmMain.NextSlot.Text = TL(Taal, 81)
        FrmMain.ClearSlot.Text = TL(Taal, 37)
        FrmMain.CLose_Renamed.Text = TL(Taal, 7)
        ' WriteTrainNr gets the one-letter Write abbreviation (phrase 48), the same as the
        ' SingleWrite buttons.
        FrmMain.WriteTrainNr.Text = TL(Taal, 48)

        'If there is no connection of LB, T2 or LC when language is changed. LB version will change also.
        If ComOpen = False Then
            FrmMain.LBversion_1.Text = TL(Taal, 89)
            ' Resetting Com_Interface to 0 changes state, not just text: switching language while
            ' ComOpen is False also clears the interface value.
            Com_Interface = 0
        End If

        ' The train-related captions reuse general phrases: Read (38), Write (39) and Direction
        ' (30) also appear elsewhere on the form.
        FrmMain.Option23.Text = TL(Taal, 111)
        FrmMain.LabelCVtrain.Text = TL(Taal, 29)
        FrmMain.CVread.Text = TL(Taal, 38)
        FrmMain.CVwrite.Text = TL(Taal, 39)
        FrmMain.DirectionFrame.Text = TL(Taal, 30)
        FrmMain.TrainFrame_0.Text = TL(Taal, 112)

        'Central Info
        Select Case CentralType
            ' CentralType 1 writes both labels. CentralType 2 writes only CentralLabel_0 and
            ' leaves CentralLabel_1 as it was. Any other value, including 0, shows phrase 114.
            Case 1
                FrmMain.CentralLabel_0.Text = "LocoCentral"
                ' The version follows the translated PIC-version phrase and a space. For example,
                ' Taal 2 gives "PIC Version " followed by CentralVersion.
                FrmMain.CentralLabel_1.Text = TL(Taal, 42) & " " & CentralVersion  'Start with Version 
            Case 2
                FrmMain.CentralLabel_0.Text = "Intellibox"
            Case Else
                FrmMain.CentralLabel_0.Text = TL(Taal, 114)  'No Central or Unknown
        End Select

        ' Called last, after every caption above and after the debug and list forms have been
        ' relabelled.
        FrmMain.BriraTraconf()

    End Sub
    ''' <summary>
    ''' Translates only the two menu items on FrmDebug. Language_Main calls it when frmDebug_open is
    ''' True.
    ''' </summary>
    Public Sub Language_Debug()  'All Language Texts on Debug Form
        FrmDebug.mnuexit.Text = TL(Taal, 7)
        FrmDebug.mnuclear.Text = TL(Taal, 45)
    End Sub
    ''' <summary>
    ''' The window title reuses phrase 4, which also captions the main form's mnuList item, so the
    ''' menu entry and the window it opens show the same text.
    ''' </summary>
    Public Sub Language_List()  'All Language Texts on Address List Form
        FrmList.Text = TL(Taal, 4)
        FrmList.mnuExit.Text = TL(Taal, 7)
        FrmList.mnuRead.Text = TL(Taal, 38)
        FrmList.mnuClear.Text = TL(Taal, 45)
    End Sub
    ''' <summary>
    ''' Writes to controls on FrmAbout. The frame takes phrase 63 and LabelColor_0 to LabelColor_7
    ''' take the consecutive phrases 64 to 71. LabelColor_8 and LabelColor_9 jump to phrases 85 and
    ''' 91, so adding a colour label means picking its phrase number explicitly.
    ''' </summary>
    Public Sub Language_Color()  'All Language Texts on Colors Form
        FrmAbout.ColorFrame.Text = TL(Taal, 63)
        FrmAbout.LabelColor_0.Text = TL(Taal, 64)
        FrmAbout.LabelColor_1.Text = TL(Taal, 65)
        FrmAbout.LabelColor_2.Text = TL(Taal, 66)
        FrmAbout.LabelColor_3.Text = TL(Taal, 67)
        FrmAbout.LabelColor_4.Text = TL(Taal, 68)
        FrmAbout.LabelColor_5.Text = TL(Taal, 69)
        FrmAbout.LabelColor_6.Text = TL(Taal, 70)
        FrmAbout.LabelColor_7.Text = TL(Taal, 71)
        FrmAbout.LabelColor_8.Text = TL(Taal, 85)
        FrmAbout.LabelColor_9.Text = TL(Taal, 91)
    End Sub

    ''' <summary>
    ''' Relabels FrmCentralSetup and is not called from Language_Main. Every On/Off pair uses phrase
    ''' 13 for the _0 control and phrase 53 for the _1 control, so in French these buttons read
    ''' "Mar" and "Arrêt".
    ''' </summary>
    Public Sub Language_CentralSetup()
        ' Phrase 82 (Speed) and phrase 98 (Light intensity) are shared with captions on the main
        ' form, so changing either text affects both forms.
        FrmCentralSetup.CentralDefault_0.Text = TL(Taal, 82)          'Speedstep
        FrmCentralSetup.CentralDefault_2.Text = TL(Taal, 98)          'Intensity display
        FrmCentralSetup.CentralDefault_8.Text = TL(Taal, 109)         'Locold speed stop/idle
        FrmCentralSetup.CentralDefault_9.Text = TL(Taal, 110)         'Locold 0xBD 
        FrmCentralSetup.RailsyncButton_0.Text = TL(Taal, 13)          'Railsync on
        FrmCentralSetup.RailsyncButton_1.Text = TL(Taal, 53)          'Railsync off
        FrmCentralSetup.Railcombutton_0.Text = TL(Taal, 13)
        FrmCentralSetup.Railcombutton_1.Text = TL(Taal, 53)
        FrmCentralSetup.SpeedStopIdle_0.Text = TL(Taal, 13)
        FrmCentralSetup.SpeedStopIdle_1.Text = TL(Taal, 53)
        FrmCentralSetup.BDanswer_0.Text = TL(Taal, 13)
        FrmCentralSetup.BDanswer_1.Text = TL(Taal, 53)
    End Sub

End Module
