Public Class HU_EN

    ' ================ [  MAGYAR  ] ================

    '----------------- [ Menü ] -----------------

    Public Const HU001 As String = "Fájl" '- Menü
    Public Const HU002 As String = "Szerkesztés" '- Menü
    Public Const HU003 As String = "Igazítás" '- Menü
    Public Const HU004 As String = "Névjegy" '- Menü


    '----------------- [ Fájl Menü ] -----------------

    Public Const HU005 As String = "Új" '- Alap Menü ÉS Űrlap
    Public Const HU006 As String = "Megnyitás..." '- Alap Menü ÉS Űrlap
    Public Const HU007 As String = "RTF Fájlok keresése" '- Alap Menü ÉS Űrlap
    Public Const HU008 As String = "Mentés..." '- Alap Menü ÉS Űrlap
    Public Const HU009 As String = "Alkalmazás bezárása" '- Alap Menü ÉS Űrlap


    '----------------- [ Szerkesztés Menü ] -----------------

    Public Const HU010 As String = "Visszavonás" '- Alap Menü ÉS Űrlap
    Public Const HU011 As String = "Újra" '- Alap Menü ÉS Űrlap
    Public Const HU012 As String = "Kivágás" '- Alap Menü ÉS Űrlap
    Public Const HU013 As String = "Másolás" '- Alap Menü ÉS Űrlap
    Public Const HU014 As String = "Beillesztés" '- Alap Menü ÉS Űrlap

    Public Const HU015 As String = "Lista" '- Alap Menü ÉS Űrlap
    Public Const HU016 As String = "Bekezdés" '- Alap Menü ÉS Űrlap
    Public Const HU017 As String = "Beljebb" '- Alap Menü ÉS Űrlap
    Public Const HU018 As String = "Vissza" '- Alap Menü ÉS Űrlap
    Public Const HU019 As String = "Szöveg lezárása" '- Alap Menü ÉS Űrlap

    Public Const HU020 As String = "Betűszín" '- Alap Menü ÉS Űrlap
    Public Const HU021 As String = "Betűtípus" '- Alap Menü ÉS Űrlap
    Public Const HU022 As String = "Szöveg háttere" '- Alap Menü ÉS Űrlap
    Public Const HU023 As String = "Szerkesztő háttere" '- Alap Menü ÉS Űrlap

    Public Const HU024 As String = "RTF Kód vágólapra másolása" '- Alap Menü ÉS Űrlap


    '----------------- [ Igazítás Menü ] -----------------

    Public Const HU025 As String = "Bal oldal" '- Alap Menü ÉS Űrlap
    Public Const HU026 As String = "Közép" '- Alap Menü ÉS Űrlap
    Public Const HU027 As String = "Jobb oldal" '- Alap Menü ÉS Űrlap


    '----------------- [ Névjegy Menü ] -----------------

    Public Const HU028 As String = "Névjegy" '- Alap Menü
    Public Const HU029 As String = "Program információ" '- Alap Menü


    '----------------- [ Névjegy Űrlap ] -----------------

    Public Const HU030 As String = "A PelsaNex weboldalának megtekintése" '- Névjegy Űrlap
    Public Const HU031 As String = "Regisztrálás a PelsaNex weboldalán" '- Névjegy Űrlap
    Public Const HU032 As String = "Bezárás" '- Névjegy Űrlap
    Public Const HU033 As String = "Nyelv" '- Névjegy Űrlap
    Public Const HU034 As String = "Magyar" '- Névjegy Űrlap
    Public Const HU035 As String = "Angol" '- Névjegy Űrlap

    Public Const HU036 As String = "Itt megtalálod az összes információt a programról" '- Névjegy Alap Menü

    Public Const HU037 As String = "Verziószám:" '- Program Névjegy Űrlap
    Public Const HU038 As String = "Kiadási dátum:" '- Program Névjegy Űrlap
    Public Const HU039 As String = "Kiadó:" '- Program Névjegy Űrlap
    Public Const HU040 As String = "Készítő:" '- Program Névjegy Űrlap
    Public Const HU041 As String = "Weboldal:" '- Program Névjegy Űrlap


    '----------------- [ Fájl keresése Űrlap ] -----------------

    Public Const HU042 As String = "VolumRTF Fájlkereső" '- Fájl Keresése Űrlap
    Public Const HU043 As String = "Mappa:" '- Fájl Keresése Űrlap
    Public Const HU044 As String = "Tallózás..." '- Fájl Keresése Űrlap
    Public Const HU045 As String = "Keresés" '- Fájl Keresése Űrlap
    Public Const HU046 As String = "Megnyitás" '- Fájl Keresése Űrlap
    Public Const HU047 As String = "Bezárás" '- Fájl Keresése Űrlap
    Public Const HU048 As String = "Eredmény:" '- Fájl Keresése Űrlap


    '----------------- [ Fájlmentés Űrlap ] -----------------

    Public Const HU049 As String = "Kijelölés átalakítása" '- Fájlmentés Űrlap
    Public Const HU050 As String = "Nagy betűsre" '- Fájlmentés Űrlap
    Public Const HU051 As String = "Kis betűsre" '- Fájlmentés Űrlap

    Public Const HU052 As String = "Álcázó mód" '- Fájlmentés Űrlap
    Public Const HU053 As String = "Mindig látható" '- Fájlmentés Űrlap
    Public Const HU054 As String = "Linkek kikapcsolása" '- Fájlmentés Űrlap
    Public Const HU055 As String = "Átlátszóság" '- Fájlmentés Űrlap
    Public Const HU056 As String = "[ Kikapcsolva ]" '- Fájlmentés Űrlap

    Public Const HU057 As String = "Információ" '- Főablak Info Doboz

    Public Const HU058 As String = "Új dokumentum elkezdve" '- Főablak Info Doboz
    Public Const HU059 As String = "Megnyitott fájl: " '- Főablak Info Doboz
    Public Const HU060 As String = "Mentett fájl: " '- Főablak Info Doboz


    '----------------- [ Mentési opciók Űrlap ] -----------------

    Public Const HU061 As String = "Mentés beállításai" '- Mentési Opciók Űrlap
    Public Const HU062 As String = "Itt módosíthatod a mentés beállításait" '- Mentési Opciók Űrlap
    Public Const HU063 As String = "Fájl elérési útvonala:" '- Mentési Opciók Űrlap

    Public Const HU064 As String = "Dátum és idő beszúrása" '- Mentési Opciók Űrlap
    Public Const HU065 As String = "Szúrja be" '- Mentési Opciók Űrlap
    Public Const HU066 As String = "Ne szúrja be" '- Mentési Opciók Űrlap

    Public Const HU067 As String = "Dokumentum lezárása" '- MentésiOpciók Űrlap
    Public Const HU068 As String = "Zárja le a dokumentumot" '- Mentési Opciók Űrlap

    Public Const HU069 As String = "Írásvédetté tevés" '- Mentési Opciók Űrlap

    Public Const HU070 As String = "Mégse" '- Mentési Opciók Űrlap
    Public Const HU071 As String = "Mentés" '- Mentési Opciók Űrlap


    '----------------- [ MsgBoxok ] -----------------

    Public Const HU072 As String = "Tényleg új dokumentumot akarsz kezdeni?" & vbNewLine & "Minden eddig el nem mentett munkád elveszik!" '- MB
    Public Const HU073 As String = "Ha bezárod a programot, akkor az eddig el nem mentett munkád elveszik!" & vbNewLine & vbNewLine & "El akarod menteni a munkád mielőtt kilépsz?" '- MB

    Public Const HU074 As String = "Hiba" '- MB Fejléc
    Public Const HU075 As String = "A fájl írásvédett!" '- MB

    Public Const HU076 As String = "Figyelem!" '- MB Fejléc
    Public Const HU077 As String = "A következőt akarod megnyitni: " '- MB

    Public Const HU077_1 As String = "Az 'Igen' gombra kattintással megnyílik a weboldal a rendszer alapértelmezett böngészőjében." & vbNewLine & "Biztosan meg szeretnéd nyitni a linket?" '- MB


    '----------------- [ Álcázó mód ] -----------------

    Public Const HU078 As String = "Álcázó mód aktiválva" '- MB
    Public Const HU079 As String = "Álcázó mód kikapcsolva" '- MB


    '----------------- [ Szerkesztő dolgok ] -----------------

    Public Const HU080 As String = "Betűszín megváltozott" '- MB
    Public Const HU081 As String = "Betűtipus megváltozott" '- MB
    Public Const HU082 As String = "A szerkesztő háttere megváltozott" '- MB


    '----------------- [ Igazítás Menü ] -----------------

    Public Const HU083 As String = "Kijelölés / sor bal oldalra igazítva" '- MB
    Public Const HU084 As String = "Kijelölés / sor középre igazítva" '- MB
    Public Const HU085 As String = "Kijelölés / sor jobb oldalra igazítva" '- MB


    '----------------- [ RTF Kód másolása vágólapra ] -----------------

    Public Const HU086 As String = "RTF Kód vágólapra másolva!" '- MB


    '----------------- [ Fájl keresése ] -----------------

    Public Const HU087 As String = "Hiba történt a fájl megnyitásakor!" '- MB
    Public Const HU088 As String = "Nem találhatóak RTF fájlok ebben a mappában!" '- MB
    Public Const HU089 As String = "Tényleg meg szeretnéd nyitni a fájlt?" & vbNewLine & "Minden eddig el nem mentett munkád fog veszni!" '- MB

    Public Const HU090 As String = "Fájlnév" '- MB Fejléc


    '----------------- [ Biztonsági mentések kezelése ] -----------------

    Public Const HU091 As String = "A biztonsági másolat sikeresen létre lett hozva!" '- MB
    Public Const HU092 As String = "Álcázó mód" '- MB
    Public Const HU093 As String = "A VolumRTF biztonsági másolatot talált!" & vbNewLine & "Szeretnéd betölteni?" '- MB Kérdés
    Public Const HU094 As String = "Hiba történt a biztonsági másolat elmentése közben!" '- MB


    '----------------- [ Beállítások Űrlap ] -----------------

    Public Const HU095 As String = "A VolumRTF Beállításai" '- Űrlap Fejléc

    Public Const HU096 As String = "A szerkesztő háttérszíne:" '- Címke [ Beállítások Űrlap ]
    Public Const HU097 As String = "Gyorsformázás engedélyezése:" '- Címke [ Beállítások Űrlap ]
    Public Const HU098 As String = "Linkek engedélyezése:" '- Címke [ Beállítások Űrlap ]
    Public Const HU099 As String = "Biztonsági másolat készítése:" '- Címke [ Beállítások Űrlap ]
    Public Const HU100 As String = "A WeBlock engedélyezése:" '- Címke [ Beállítások Űrlap ]
    Public Const HU101 As String = "Ismeretlen weboldalak megnyitása:" '- Címke [ Beállítások Űrlap ]
    Public Const HU102 As String = "Duplikációs figyelmeztetés megjelenítése:" '- Címke [ Beállítások Űrlap ]

    Public Const HU103 As String = "Mégse" '- Gomb [ Beállítások Űrlap ]


    '----------------- [ Gyorsformázás Űrlap ] -----------------

    Public Const HU104 As String = "Gyorsformázás" '- Űrlap Fejléc

    Public Const HU105 As String = "Betűszín:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const HU106 As String = "Betűtípus:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const HU107 As String = "Kiemelés:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const HU108 As String = "Betűméret:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const HU109 As String = "Szöveg lezárása:" '- Címke [ Gyorsformázás Űrlap ]

    Public Const HU110 As String = "Beállítások..." '- Gomb [ Gyorsformázás Űrlap ]


    '----------------- [ WeBlock Beállítások Űrlap ] -----------------

    Public Const HU111 As String = "A WeBlock beállításai" '- Űrlap Fejléc
    Public Const HU112 As String = "Biztonsági másolat létrehozása" '- Címke [ WeBlock Beállítások Űrlap ]

    Public Const HU113 As String = "A módosított dokumentumról" '- Radio [ WeBlock Beállítások Űrlap ]
    Public Const HU114 As String = "Az eredeti dokumentumról" '- Radio [ WeBlock Beállítások Űrlap ]
    Public Const HU115 As String = "Egyéb" '- Radio [ WeBlock Beállítások Űrlap ]

    Public Const HU116 As String = "Eredeti méret visszaállítása" '- Gomb [ WeBlock Beállítások Űrlap ]
    Public Const HU117 As String = "Beállítások..." '- Gomb [ WeBlock Beállítások Űrlap ]


    '----------------- [ Betöltés Űrlap ] -----------------

    Public Const HU118 As String = "A WeBlock beállításai" '- Űrlap Fejléc
    Public Const HU119 As String = "Biztonsági másolat betöltése" '- Címke [ Betöltés Űrlap ]

    Public Const HU120 As String = "Felhasználói" '- Radio [ Betöltés Űrlap ]

    Public Const HU121 As String = "Szeretnéd törölni a biztonsági másolatokat?" '- Checkbox [ Betöltés Űrlap ]


    '----------------- [ Fájl keresése Űrlap ] -----------------

    Public Const HU122 As String = "Keresés almappákban is" '- Checkbox


    ' ================ [  ANGOL  ] ================

    '----------------- [ Menü ] -----------------

    Public Const EN001 As String = "File" '- Menü
    Public Const EN002 As String = "Edit" '- Menü
    Public Const EN003 As String = "Align" '- Menü
    Public Const EN004 As String = "About" '- Menü


    '----------------- [ Fájl Menü ] -----------------

    Public Const EN005 As String = "New" '- Alap Menü ÉS Űrlap
    Public Const EN006 As String = "Open..." '- Alap Menü ÉS Űrlap
    Public Const EN007 As String = "Search for RTF Files" '- Alap Menü ÉS Űrlap
    Public Const EN008 As String = "Save..." '- Alap Menü ÉS Űrlap
    Public Const EN009 As String = "Close" '- Alap Menü ÉS Űrlap


    '----------------- [ Szerkesztés Menü ] -----------------

    Public Const EN010 As String = "Undo" '- Alap Menü ÉS Űrlap
    Public Const EN011 As String = "Redo" '- Alap Menü ÉS Űrlap
    Public Const EN012 As String = "Cut" '- Alap Menü ÉS Űrlap
    Public Const EN013 As String = "Copy" '- Alap Menü ÉS Űrlap
    Public Const EN014 As String = "Paste" '- Alap Menü ÉS Űrlap

    Public Const EN015 As String = "List" '- Alap Menü ÉS Űrlap
    Public Const EN016 As String = "Margin" '- Alap Menü ÉS Űrlap
    Public Const EN017 As String = "Inner" '- Alap Menü ÉS Űrlap
    Public Const EN018 As String = "Outer" '- Alap Menü ÉS Űrlap
    Public Const EN019 As String = "Lock selected text" '- Alap Menü ÉS Űrlap

    Public Const EN020 As String = "Font color" '- Alap Menü ÉS Űrlap
    Public Const EN021 As String = "Font style" '- Alap Menü ÉS Űrlap
    Public Const EN022 As String = "Change the selected Text's background" '- Alap Menü ÉS Űrlap
    Public Const EN023 As String = "Change the editor's background" '- Alap Menü ÉS Űrlap

    Public Const EN024 As String = "Copy RTF Code to the clipboard" '- Alap Menü ÉS Űrlap


    '----------------- [ Igazítás Menü ] -----------------

    Public Const EN025 As String = "Left" '- Alap Menü ÉS Űrlap
    Public Const EN026 As String = "Center" '- Alap Menü ÉS Űrlap
    Public Const EN027 As String = "Right" '- Alap Menü ÉS Űrlap


    '----------------- [ Névjegy Menü ] -----------------

    Public Const EN028 As String = "About" '- Alap Menü
    Public Const EN029 As String = "Program information" '- Alap Menü


    '----------------- [ Névjegy Űrlap ] -----------------

    Public Const EN030 As String = "Visit PelsaNex's website" '- Névjegy Űrlap
    Public Const EN031 As String = "Register on PelsaNex's website" '- Névjegy Űrlap
    Public Const EN032 As String = "Close" '- Névjegy Űrlap
    Public Const EN033 As String = "Language" '- Névjegy Űrlap
    Public Const EN034 As String = "Hungarian" '- Névjegy Űrlap
    Public Const EN035 As String = "English" '- Névjegy Űrlap

    Public Const EN036 As String = "You can find every information about the program here" '- Névjegy Alap Menü

    Public Const EN037 As String = "Version:" '- Program Névjegy Űrlap
    Public Const EN038 As String = "Publish date:" '- Program Névjegy Űrlap
    Public Const EN039 As String = "Publisher:" '- Program Névjegy Űrlap
    Public Const EN040 As String = "Creator:" '- Program Névjegy Űrlap
    Public Const EN041 As String = "Website:" '- Program Névjegy Űrlap


    '----------------- [ Fájl keresése Űrlap ] -----------------

    Public Const EN042 As String = "VolumRTF File Searcher" '- Fájl Keresése Űrlap
    Public Const EN043 As String = "Folder:" '- Fájl Keresése Űrlap
    Public Const EN044 As String = "Browse..." '- Fájl Keresése Űrlap
    Public Const EN045 As String = "Search" '- Fájl Keresése Űrlap
    Public Const EN046 As String = "Open" '- Fájl Keresése Űrlap
    Public Const EN047 As String = "Close" '- Fájl Keresése Űrlap
    Public Const EN048 As String = "Number of results:" '- Fájl Keresése Űrlap


    '----------------- [ Fájlmentés Űrlap ] -----------------

    Public Const EN049 As String = "Selected text's character casing" '- Fájlmentés Űrlap
    Public Const EN050 As String = "Big" '- Fájlmentés Űrlap
    Public Const EN051 As String = "Small" '- Fájlmentés Űrlap

    Public Const EN052 As String = "Hiding mode" '- Fájlmentés Űrlap
    Public Const EN053 As String = "Always on top" '- Fájlmentés Űrlap
    Public Const EN054 As String = "Disable links" '- Fájlmentés Űrlap
    Public Const EN055 As String = "Transparency" '- Fájlmentés Űrlap
    Public Const EN056 As String = "[ Turned off ]" '- Fájlmentés Űrlap

    Public Const EN057 As String = "Information" '- Főablak Info Doboz

    Public Const EN058 As String = "New document started" '- Főablak Info Doboz
    Public Const EN059 As String = "File opened: " '- Főablak Info Doboz
    Public Const EN060 As String = "File saved: " '- Főablak Info Doboz


    '----------------- [ Mentési opciók Űrlap ] -----------------

    Public Const EN061 As String = "Saving options" '- Mentési Opciók Űrlap
    Public Const EN062 As String = "You can modify the saving options here" '- Mentési Opciók Űrlap
    Public Const EN063 As String = "File path:" '- Mentési Opciók Űrlap

    Public Const EN064 As String = "Insert date and time" '- Mentési Opciók Űrlap
    Public Const EN065 As String = "Insert it" '- Mentési Opciók Űrlap
    Public Const EN066 As String = "Don't insert it" '- Mentési Opciók Űrlap

    Public Const EN067 As String = "Lock the document" '- Mentési Opciók Űrlap
    Public Const EN068 As String = "Lock it" '- Mentési Opciók Űrlap

    Public Const EN069 As String = "Make the file read-only" '- Mentési Opciók Űrlap

    Public Const EN070 As String = "Cancel" '- Mentési Opciók Űrlap
    Public Const EN071 As String = "Save" '- Mentési Opciók Űrlap


    '----------------- [ MsgBoxok ] -----------------

    Public Const EN072 As String = "Do you really want to start a new document?" & vbNewLine & "You will lose all of your unsaved work!" '- MB
    Public Const EN073 As String = "If you close the program, you will lose all of your unsaved work!" & vbNewLine & vbNewLine & "Do you want to save your work before closing the program?" '- MB

    Public Const EN074 As String = "Error" '- MB Fejléc
    Public Const EN075 As String = "The file is read-only!" '- MB

    Public Const EN076 As String = "Warning!" '- MB Fejléc
    Public Const EN077 As String = "You are trying to open the following link: " '- MB

    Public Const EN077_1 As String = "Clicking on the 'Yes' button will open the website in the system's default browser." & vbNewLine & "Do you really want to open this link?" '- MB


    '----------------- [ Álcázó mód ] -----------------

    Public Const EN078 As String = "Hiding mode has been activated" '- MB
    Public Const EN079 As String = "Hiding mode has been turned off" '- MB


    '----------------- [ Szerkesztő dolgok ] -----------------

    Public Const EN080 As String = "The selected text's color has been changed" '- MB
    Public Const EN081 As String = "The selected text's font style has been changed" '- MB
    Public Const EN082 As String = "The Editor's background has been changed" '- MB


    '----------------- [ Igazítás Menü ] -----------------

    Public Const EN083 As String = "Selection / row has been aligned to left" '- MB
    Public Const EN084 As String = "Selection / row has been aligned to center" '- MB
    Public Const EN085 As String = "Selection / row has been aligned to right" '- MB


    '----------------- [ RTF Kód másolása vágólapra ] -----------------

    Public Const EN086 As String = "The selected text's RTF Code has been copied to the clipboard!" '- MB


    '----------------- [ Fájl keresése ] -----------------

    Public Const EN087 As String = "Failed to open the file!" '- MB
    Public Const EN088 As String = "There aren't any RTF files in this folder!" '- MB
    Public Const EN089 As String = "Do you really want to open this file?" & vbNewLine & "You will lose all of your unsaved work!" '- MB

    Public Const EN090 As String = "File" '- MB Fejléc


    '----------------- [ Biztonsági mentések kezelése ] -----------------

    Public Const EN091 As String = "The backup has been succesfully created!" '- MB
    Public Const EN092 As String = "Hiding mode" '- MB
    Public Const EN093 As String = "VolumRTF found a backup!" & vbNewLine & "Would you like to load it?" '- MB Kérdés
    Public Const EN094 As String = "An error has occured while saving the backup!" '- MB


    '----------------- [ Beállítások Űrlap ] -----------------

    Public Const EN095 As String = "VolumRTF's Settings" '- Űrlap Fejléc

    Public Const EN096 As String = "The editor's background color:" '- Címke [ Beállítások Űrlap ]
    Public Const EN097 As String = "Enable quickformat:" '- Címke [ Beállítások Űrlap ]
    Public Const EN098 As String = "Enable links:" '- Címke [ Beállítások Űrlap ]
    Public Const EN099 As String = "Create backup:" '- Címke [ Beállítások Űrlap ]
    Public Const EN100 As String = "Enable WeBlock:" '- Címke [ Beállítások Űrlap ]
    Public Const EN101 As String = "Open unknown websites:" '- Címke [ Beállítások Űrlap ]
    Public Const EN102 As String = "Show duplication warnings:" '- Címke [ Beállítások Űrlap ]

    Public Const EN103 As String = "Cancel" '- Gomb [ Beállítások Űrlap ]


    '----------------- [ Gyorsformázás Űrlap ] -----------------

    Public Const EN104 As String = "Quickformat" '- Űrlap Fejléc

    Public Const EN105 As String = "Font color:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const EN106 As String = "Font type:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const EN107 As String = "Font background:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const EN108 As String = "Font size:" '- Címke [ Gyorsformázás Űrlap ]
    Public Const EN109 As String = "Lock text:" '- Címke [ Gyorsformázás Űrlap ]

    Public Const EN110 As String = "Settings..." '- Gomb [ Gyorsformázás Űrlap ]


    '----------------- [ WeBlock Beállítások Űrlap ] -----------------

    Public Const EN111 As String = "WeBlock's settings" '- Űrlap Fejléc
    Public Const EN112 As String = "Create backup" '- Címke [ WeBlock Beállítások Űrlap ]

    Public Const EN113 As String = "From the modified document" '- Radio [ WeBlock Beállítások Űrlap ]
    Public Const EN114 As String = "From the original document" '- Radio [ WeBlock Beállítások Űrlap ]
    Public Const EN115 As String = "Other" '- Radio [ WeBlock Beállítások Űrlap ]

    Public Const EN116 As String = "Restore original size" '- Gomb [ WeBlock Beállítások Űrlap ]
    Public Const EN117 As String = "Settings..." '- Gomb [ WeBlock Beállítások Űrlap ]


    '----------------- [ Betöltés Űrlap ] -----------------

    Public Const EN118 As String = "WeBlock's settings" '- Űrlap Fejléc
    Public Const EN119 As String = "Load Backup" '- Címke [ Betöltés Űrlap ]

    Public Const EN120 As String = "User-made" '- Radio [ Betöltés Űrlap ]

    Public Const EN121 As String = "Would you like to delete your backups?" '- Checkbox [ Betöltés Űrlap ]


    '----------------- [ Fájl keresése Űrlap ] -----------------

    Public Const EN122 As String = "Search in sub-folders too" '- Checkbox

End Class
