/*
 * Loads the user-interface texts for one of seven language codes into the shared string array
 * HD9008.Globals.StringaTesto. The one static routine first reduces HD9008.Globals.Language to a
 * bare code by substring checks and writes that code back into the shared field. A switch then
 * stores 192 string literals into fixed slots of the array for that code. Nothing is returned, so
 * callers see the result only through those two shared fields, and the array must be allocated
 * before the call. POR and BRA hold text identical to ENG, slot for slot.
 */
using System;
using System.Collections.Generic;

namespace HD9008
{
    /// <summary>
    /// Static holder for the one routine that fills the shared UI text table; it keeps no state of
    /// its own, all output goes to HD9008.Globals.
    /// </summary>
    class Dizionario
    {
        /// <summary>
        /// Fills HD9008.Globals.StringaTesto with the texts of the current language, overwriting
        /// each slot it assigns. Slots are addressed by fixed index, so every form that reads
        /// StringaTesto[n] depends on index n meaning the same text in every language; a new text
        /// must take the same index in all seven cases. Slot 71 is assigned in no case, so it keeps
        /// whatever value it held before this call. The array must already exist and hold at least
        /// 193 entries, or the first assignment past its end throws.
        /// </summary>
        public static void CaricaLabel()
        {
            // Normalises Language to a bare three-letter code by substring match, so a value
            // carrying extra text around the code still selects a language. The checks run in this
            // order and do not stop at the first hit: if the value contains more than one code,
            // the last matching line wins, e.g. a value containing both "ITA" and "BRA" ends as
            // "BRA". Contains is case-sensitive, so "eng" matches nothing and is left unchanged. A
            // null Language throws here.
            string lingua = HD9008.Globals.Language;
            // Each check tests the copy saved in lingua, not the field being rewritten, so every
            // line sees the caller's original value. For example, "xxENGxx" sets Language to "ENG"
            // at this step, and the later lines still test "xxENGxx" and leave it alone. A value
            // containing no listed code, such as "DEU", passes all seven lines unchanged and then
            // selects no case below.
            if (lingua.Contains("ITA")) { HD9008.Globals.Language = "ITA"; }
            if (lingua.Contains("ENG")) { HD9008.Globals.Language = "ENG"; }
            if (lingua.Contains("TED")) { HD9008.Globals.Language = "TED"; }
            if (lingua.Contains("SPA")) { HD9008.Globals.Language = "SPA"; }
            if (lingua.Contains("FRA")) { HD9008.Globals.Language = "FRA"; }
            if (lingua.Contains("POR")) { HD9008.Globals.Language = "POR"; }
            if (lingua.Contains("BRA")) { HD9008.Globals.Language = "BRA"; }

            // Any code not listed below falls through without a default, leaving every slot as it
            // was, so texts from a previous call or the initial array contents stay on screen.
            switch (HD9008.Globals.Language)
            {
                // Italian texts. Decimal values inside labels use a comma, e.g. 138,51 ohm and
                // 75,4%, while the English-language cases use a point.
                case "ITA":
                    // Slot 0 is the prompt shown with the access-code entry and slot 1 the login
                    // action. "Login" stays the same word in every case except SPA, which uses
                    // "Entrada".
                    HD9008.Globals.StringaTesto[0] = "Inserire il codice di accesso";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    // Slots 2 and 5 hold the same word in every case. They are separate indices,
                    // so retranslating one leaves the other as it is.
                    HD9008.Globals.StringaTesto[2] = "Temperatura";
                    // Slots 3 and 4 name relative humidity alone and together with temperature.
                    // Slots 6 and 7 do the same for dew point, giving each measured quantity a
                    // single label and a combined label.
                    HD9008.Globals.StringaTesto[3] = "Umidità Relativa";
                    HD9008.Globals.StringaTesto[4] = "Temperatura e Umidità Relativa";
                    HD9008.Globals.StringaTesto[5] = "Temperatura";
                    HD9008.Globals.StringaTesto[6] = "Punto di Rugiada";
                    HD9008.Globals.StringaTesto[7] = "Temperatura e Punto di rugiada";
                    // Only the prefix before " = " changes between languages ("u.m.", "m.u.",
                    // "ME"). The part after it is "°C" in slot 8 and "°F" in slot 9 in all seven
                    // cases.
                    HD9008.Globals.StringaTesto[8] = "u.m. = °C";
                    HD9008.Globals.StringaTesto[9] = "u.m. = °F";
                    // Slots 10 to 12 are the captions of the display-type and unit settings. Slot
                    // 12 is the longest of the three and joins the meanings of slots 10 and 11 in
                    // one heading.
                    HD9008.Globals.StringaTesto[10] = "Visualizzazione a display";
                    HD9008.Globals.StringaTesto[11] = "Unità di misura";
                    HD9008.Globals.StringaTesto[12] = "Impostazione tipo di visualizzazione e unità di misura";
                    // Slots 13 to 15 label calibration status, serial number and model. Slot 15
                    // and slot 84 hold the same word in every case.
                    HD9008.Globals.StringaTesto[13] = "Stato delle calibrazioni";
                    HD9008.Globals.StringaTesto[14] = "Numero di serie";
                    HD9008.Globals.StringaTesto[15] = "Modello";
                    // Slots 16 to 19 name both output kinds in one label: "4mA / 200mV" for the
                    // low point and "20mA / 1V" for the high point. Temperature comes first (16,
                    // 17), then humidity (18, 19).
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Temperatura";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Temperatura";
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV UR";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V UR";
                    // Slots 20 and 21 label the two resistance points, 100 and 138,51 ohm. The
                    // same two values return in slots 63 and 64 as the texts confirming each
                    // point.
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    HD9008.Globals.StringaTesto[21] = "cal 138,51 ohm";
                    // Slots 22 and 23 give the temperature assigned to each end of the output.
                    // Here the low end is written "0V", while slots 16 and 18 write the low
                    // calibration point as "200mV".
                    HD9008.Globals.StringaTesto[22] = "temperatura a 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "temperatura a 20mA / 1V";

                    // Slots 24 to 28 are the sensor reference points shown to the user: two
                    // humidity points at 20°C and three NTC temperatures, -30, 0 and 80°C.
                    HD9008.Globals.StringaTesto[24] = "cal 75,4% UR @ T=20°C";
                    // The humidity value keeps one decimal even when it is zero ("33,0%"). This
                    // gives it the same width as "75,4%" in slot 24.
                    HD9008.Globals.StringaTesto[25] = "cal 33,0% UR @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    // Slots 27 and 28 pad the number with spaces so that "-30", "  0" and " 80"
                    // each take three characters. In a fixed-width font the three NTC labels then
                    // line up at the "°C". TED leaves out this padding.
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    // Slots 29 and 30 are kept as untranslated identifiers in every language
                    // except German, which uses "RF" and Spanish, which spells "Coef".
                    HD9008.Globals.StringaTesto[29] = "CoeffRH_9008";
                    // The part after the underscore, "9008" in slot 29 and "4817" in slot 30, is
                    // identical in all seven cases. Only the prefix varies.
                    HD9008.Globals.StringaTesto[30] = "CoeffRH_4817";
                    // Slots 31 and 32 are the English words START and STOP in this case, in ENG,
                    // TED, FRA and the English copies. Only SPA replaces them.
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    // Slot 33 is the heading for the humidity coefficients whose identifiers sit
                    // in slots 29 and 30. Slot 34 labels the memory information view.
                    HD9008.Globals.StringaTesto[33] = "Coefficienti UR";
                    HD9008.Globals.StringaTesto[34] = "Memoria Info";

                    // Slot 35 equals slot 49, and slot 37 equals slot 52, in every case. Slots 36
                    // and 38 are the same titles without the "4-20 mA" range.
                    HD9008.Globals.StringaTesto[35] = "Calibrazione 4-20 mA Temperatura";
                    HD9008.Globals.StringaTesto[36] = "Calibrazione Temperatura";
                    HD9008.Globals.StringaTesto[37] = "Calibrazione 4-20 mA UR";
                    HD9008.Globals.StringaTesto[38] = "Calibrazione UR";
                    // In this case slot 39 and slot 91 hold the same "LOG EVENTI". ENG gives them
                    // different texts ("CAL Log" and "Events LOG").
                    HD9008.Globals.StringaTesto[39] = "LOG EVENTI";
                    // Slot 40 stays "MONITOR" in ITA, ENG, TED and the English copies. SPA has
                    // "VISUALIZADOR" and FRA "MONITEUR".
                    HD9008.Globals.StringaTesto[40] = "MONITOR";

                    // Slot 41 and slot 73 hold the same status text here. In SPA they differ only
                    // in capitalisation ("No Conectado" and "No conectado").
                    HD9008.Globals.StringaTesto[41] = "Non Connesso";
                    // Slot 42 names the program start. Slots 43 and 44 form a legend whose
                    // abbreviation before " = " follows the language: "UR" here, "RH" in English,
                    // "rF" in German and "HR" in Spanish and French.
                    HD9008.Globals.StringaTesto[42] = "Inizio Programma";
                    HD9008.Globals.StringaTesto[43] = "T = temperatura";
                    HD9008.Globals.StringaTesto[44] = "UR = umidità relativa";
                    // Slot 45 is the question and slot 46 the caption of a warning. Slot 82 holds
                    // the upper-case form of slot 45 without the question mark.
                    HD9008.Globals.StringaTesto[45] = "Nuovo Strumento?";
                    HD9008.Globals.StringaTesto[46] = "ATTENZIONE";

                    // Slots 47 and 48 are the disconnect and connect actions. In the English cases
                    // these are plain verbs, "Disconnect" and "Connect".
                    HD9008.Globals.StringaTesto[47] = "Disconnetti";
                    HD9008.Globals.StringaTesto[48] = "Connetti";
                    HD9008.Globals.StringaTesto[49] = "Calibrazione 4-20 mA Temperatura";
                    // The point labels "4 mA" and "20 mA" here, "200 mV" and "1 V" in slots 54 and
                    // 55, and "2 V" and "10 V" in slots 122 and 123 are identical in all seven
                    // cases.
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "Calibrazione 4-20 mA UR";

                    // Slots 53 and 56 are the titles for the 0-1 V range. They mirror slots 49 and
                    // 52, which do the same for 4-20 mA.
                    HD9008.Globals.StringaTesto[53] = "Calibrazione 0-1 V Temperatura";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "Calibrazione 0-1 V UR";

                    // The text ends in a colon and a space, so a name appended directly after it
                    // comes out separated. ENG, POR and BRA have "Connect with:" with no space
                    // after the colon.
                    HD9008.Globals.StringaTesto[57] = "Connesso con: ";
                    // Slots 58 to 62 are English in this case, in TED and in the English cases.
                    // SPA translates all five, and FRA translates 58, 60 and 62 but keeps "CAL
                    // MODE ON" and "CAL START".
                    HD9008.Globals.StringaTesto[58] = "FACTORY CAL MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    // The text ends in "=" with no space, so a serial number appended straight
                    // after it reads, for example, "Insert new SN=12345".
                    HD9008.Globals.StringaTesto[60] = "Insert new SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Set model name";

                    // Slots 63, 64 and 67 to 69 are English in this case, while 65 and 66 are
                    // Italian. Each of 64 to 69 ends in a space, which separates any text appended
                    // after it.
                    HD9008.Globals.StringaTesto[63] = "Calibrated Temperature @ 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Calibrated Temperature @ 138,51 Ohm ";
                    HD9008.Globals.StringaTesto[65] = "Salvato valore di Temperatura @ 4mA ";
                    HD9008.Globals.StringaTesto[66] = "Salvato valore di Temperatura @ 20mA ";
                    HD9008.Globals.StringaTesto[67] = "Calibrated temperature NTC at -30°C ";
                    HD9008.Globals.StringaTesto[68] = "Calibrated temperature NTC at 0°C ";
                    HD9008.Globals.StringaTesto[69] = "Calibrated temperature NTC at 80°C ";

                    // Slot 70 and slot 72 pair up for the 75% and 33% humidity confirmations;
                    // index 71 in between is skipped in every language.
                    HD9008.Globals.StringaTesto[70] = "Salvata Calibrazione UR @ 75% ";
                    HD9008.Globals.StringaTesto[72] = "Salvata Calibrazione UR @ 33% ";

                    // Slot 73 repeats slot 41 word for word in this case.
                    HD9008.Globals.StringaTesto[73] = "Non Connesso";
                    // Slots 74 to 76 are three calibration state texts: not enabled, factory
                    // enabled and user enabled. Slot 88 and slot 89 later abbreviate "factory" and
                    // "user" as column labels.
                    HD9008.Globals.StringaTesto[74] = "Calibrazioni non abilitate";
                    HD9008.Globals.StringaTesto[75] = "Calibrazioni di fabbrica abilitate";
                    HD9008.Globals.StringaTesto[76] = "Calibrazioni utente abilitate";
                    // Slot 77 is the message for a command that is available only in factory
                    // calibration mode. The mode name sits between dashes inside the sentence.
                    HD9008.Globals.StringaTesto[77] = "Comando abilitato solo in modalità  - Calibrazione di Fabbrica -";
                    // Slot 78 reports a serial number that does not pass the check made where it
                    // was entered.
                    HD9008.Globals.StringaTesto[78] = "Il numero di serie inserito non è corretto";
                    // Slots 79 to 81 are yes/no questions. In 80 and 81 the pair "\n\n" splits the
                    // warning from the question with an empty line between them wherever a bare
                    // line feed breaks the text.
                    HD9008.Globals.StringaTesto[79] = "Vuoi cancellare il Log degli eventi?";
                    HD9008.Globals.StringaTesto[80] = "Modificando questo parametro si può alterare la misura di RH.\n\nVuoi contiuare?";
                    HD9008.Globals.StringaTesto[81] = "Con questo comando si Resetta la memoria di fabbrica\n\nVuoi eseguire questa operazione?";
                    // Slot 82 is the upper-case heading form of the question in slot 45.
                    HD9008.Globals.StringaTesto[82] = "NUOVO STRUMENTO";
                    // Slots 83 to 89 are short captions: set values, model, serial number,
                    // firmware version, firmware date, factory calibration and user calibration.
                    HD9008.Globals.StringaTesto[83] = "Valori impostati";
                    HD9008.Globals.StringaTesto[84] = "Modello";
                    // "SN" in slot 85 is the same in every case, as is the "SN=" inside slot 60.
                    HD9008.Globals.StringaTesto[85] = "SN";
                    HD9008.Globals.StringaTesto[86] = "Ver. FW";
                    HD9008.Globals.StringaTesto[87] = "Data FW";
                    HD9008.Globals.StringaTesto[88] = "Cal. Fabbrica";
                    HD9008.Globals.StringaTesto[89] = "Cal. Utente";
                    // Slot 90 is the action that clears the events log, and slot 91 is the log
                    // heading.
                    HD9008.Globals.StringaTesto[90] = "Cancella Log eventi";
                    HD9008.Globals.StringaTesto[91] = "LOG EVENTI";
                    // Slots 92 and 93 title the two humidity calibration points, in the same 75%
                    // then 33% order as slots 70 and 72 and as slots 24 and 25.
                    HD9008.Globals.StringaTesto[92] = "Calibrazione UR 75%";
                    HD9008.Globals.StringaTesto[93] = "Calibrazione UR 33%";
                    // Slot 94 is the generic word for calibration, without range or quantity.
                    HD9008.Globals.StringaTesto[94] = "Calibrazione";
                    // Slots 95 and 96 are upper-case headings for the two memories. Slots 189 to
                    // 192 name the read, compare and reload actions on them.
                    HD9008.Globals.StringaTesto[95] = "MEMORIA DI LAVORO";
                    HD9008.Globals.StringaTesto[96] = "MEMORIA DI FABBRICA";

                    // Slot 97 is a window title and slot 98 its instruction. "serial port" is the
                    // only connection type these texts name.
                    HD9008.Globals.StringaTesto[97] = "Connessione con il trasmettitore";
                    HD9008.Globals.StringaTesto[98] = "Seleziona la porta seriale per la connessione con il trasmettitore";
                    // Slots 99 to 101 are the help menu, the about entry and the manual.
                    HD9008.Globals.StringaTesto[99] = "Help";
                    HD9008.Globals.StringaTesto[100] = "Informazioni";
                    HD9008.Globals.StringaTesto[101] = "Manuale";
                    // Slot 102 and slot 104 hold the same word in all seven cases.
                    HD9008.Globals.StringaTesto[102] = "Licenza";
                    // Slot 103 is the multi-line product description for the about box; lines are
                    // joined with Environment.NewLine so they break correctly in Windows controls.
                    // The model list is repeated per language, so adding a model means editing all
                    // seven copies.
                    HD9008.Globals.StringaTesto[103] = "Software di supporto per trasmettitori di umidità relativa,"
                                                   + System.Environment.NewLine + "temperatura e punto di rugiada, con uscita analogica in corrente o in tensione."
                                                   + System.Environment.NewLine + "Si applica ai seguenti modelli:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Attivo, UR (Temperatura da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Attivo, Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Attivo, UR e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Attivo, DP e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Attivo, UR (Temperatura da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Attivo, Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Attivo, UR e Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Attivo, UR (Temperatura da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Attivo, Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Attivo, UR e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Attivo, DP e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Attivo, UR (Temperatura da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Attivo, Temperaturae (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Attivo, UR e Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Attivo, UR (Temperatura da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Attivo, Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Attivo, UR e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Attivo, DP e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Attivo, UR (Temperatura da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Attivo, Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Attivo, UR e Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passivo, UR (Temperatura da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passivo, Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passivo, UR e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passivo, DP e Temperatura (da -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passivo, UR (Temperatura da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passivo, Temperatura (da -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passivo, UR e Temperatura (da -40 a 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "Licenza";
                    // Slot 105 is the exit command.
                    HD9008.Globals.StringaTesto[105] = "Esci";
                    // Slot 106 is identical in all seven cases; only the word "Help" is left
                    // untranslated in it, even in FRA.
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";
                    // Slots 107 to 112 come in three low/high pairs: 107-108 for 4-20 mA, 109-110
                    // for 0-1 V and 111-112 for 0-10 V. Slots 109 and 111 carry the same text "0
                    // V" but stay separate indices.
                    HD9008.Globals.StringaTesto[107] = "Temperatura a 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperatura a 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperatura a 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperatura a 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperatura a 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperatura a 10 V";
                    // Slots 113 to 118 are the short forms of 107 to 112 in the same order. Slots
                    // 115 and 117 repeat each other just as 109 and 111 do.
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    // The text ends on a preposition with no trailing space. Anything appended
                    // directly after it needs its own leading space to read as separate words.
                    HD9008.Globals.StringaTesto[119] = "Informazioni su";
                    // Slot 120 is the word printed before a version number.
                    HD9008.Globals.StringaTesto[120] = "Versione";
                    // Slot 121 is shown when an entered temperature span is too narrow; the 25°C
                    // minimum appears only in the text, so changing the check elsewhere requires
                    // changing this string in every language.
                    HD9008.Globals.StringaTesto[121] = "I valori inseriti non sono corretti.\nAmpiezza minima 25°C";

                    // Slots 122 and 123 are the point labels of the 0-10 V range, following "4
                    // mA"/"20 mA" and "200 mV"/"1 V".
                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 and 125 title the 0-10 V calibrations for humidity and
                    // temperature. Slots 126 to 128 are the range-only titles for 4-20 mA, 0-1 V
                    // and 0-10 V.
                    HD9008.Globals.StringaTesto[124] = "Calibrazione 0-10 V UR";
                    HD9008.Globals.StringaTesto[125] = "Calibrazione 0-10 V Temperatura";
                    HD9008.Globals.StringaTesto[126] = "Calibrazione 4-20 mA";
                    HD9008.Globals.StringaTesto[127] = "Calibrazione 0-1 V";
                    HD9008.Globals.StringaTesto[128] = "Calibrazione 0-10 V";
                    // Slot 129 is the short form of the display caption in slot 10.
                    HD9008.Globals.StringaTesto[129] = "Visualizzazione";
                    // Slot 130 heads the dew-point mapping. Slots 131 to 134 give its four end
                    // points in long form, in the order 4 mA, 20 mA, 0 V, 10 V.
                    HD9008.Globals.StringaTesto[130] = "Mappatura punto di rugiada";
                    HD9008.Globals.StringaTesto[131] = "Punto di Rugiada a 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Punto di Rugiada a 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Punto di Rugiada a 0 V";
                    HD9008.Globals.StringaTesto[134] = "Punto di Rugiada a 10 V";
                    // Slots 135 to 138 are the short forms of 131 to 134, with "DP" as the
                    // abbreviation in every language.
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    // Slots 139 and 140 confirm a dew-point mapping for the current output. Slots
                    // 169 and 170 are the voltage counterparts.
                    HD9008.Globals.StringaTesto[139] = "Mappato Punto di Rugiada a 4mA";
                    HD9008.Globals.StringaTesto[140] = "Mappato Punto di Rugiada a 20mA";
                    // Slots 141 and 142 repeat 131 and 132 without a space between number and unit
                    // ("4mA" and "4 mA").
                    HD9008.Globals.StringaTesto[141] = "Punto di Rugiada a 4mA";
                    HD9008.Globals.StringaTesto[142] = "Punto di Rugiada a 20mA";
                    // Slot 143 puts the abbreviation "DP" in front of the full name of the
                    // quantity.
                    HD9008.Globals.StringaTesto[143] = "DP Punto di Rugiada";
                    // Slots 144-147, 152-155 and 160-163 are three groups of four, each ordered
                    // temperature low, temperature high, humidity low, humidity high. The same
                    // position moves by 8 from one range to the next: 144 (4 mA), 152 (200 mV),
                    // 160 (2 V).
                    HD9008.Globals.StringaTesto[144] = "cal Temperatura 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Temperatura 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Umidità Relativa 4mA";
                    HD9008.Globals.StringaTesto[147] = "cal Umidità Relativa 20mA";
                    // Slots 148 to 151 give temperature at 4 and 20 mA, followed by dew point at 0
                    // and 10 V.
                    HD9008.Globals.StringaTesto[148] = "Temperatura a 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperatura a 20mA";
                    HD9008.Globals.StringaTesto[150] = "Punto di Rugiada a 0 V";
                    HD9008.Globals.StringaTesto[151] = "Punto di Rugiada a 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Temperatura 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Temperatura 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Umidità Relativa 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Umidità Relativa 1V";
                    // Slots 156 to 159 mirror 148 to 151 for the 0-1 V range for temperature. The
                    // dew-point pair is "0V" and "10V".
                    HD9008.Globals.StringaTesto[156] = "Temperatura a 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperatura a 1V";
                    HD9008.Globals.StringaTesto[158] = "Punto di Rugiada a 0V";
                    HD9008.Globals.StringaTesto[159] = "Punto di Rugiada a 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Temperatura 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Temperatura 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Umidità Relativa 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Umidità Relativa 10 V";
                    // Slots 164 and 165 give the temperature ends of the 0-10 V range, the same
                    // texts as slots 111 and 112.
                    HD9008.Globals.StringaTesto[164] = "Temperatura a 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperatura a 10 V";
                    // Slots 166 to 168 confirm saved temperatures at 0, 1 and 10 V and continue
                    // slots 65 and 66, which do the same for 4 and 20 mA. Each keeps a trailing
                    // space.
                    HD9008.Globals.StringaTesto[166] = "Salvato valore di Temperatura @ 0 V ";
                    HD9008.Globals.StringaTesto[167] = "Salvato valore di Temperatura @ 1 V ";
                    HD9008.Globals.StringaTesto[168] = "Salvato valore di Temperatura @ 10 V ";
                    // Slots 169 and 170 are the voltage companions of slots 139 and 140.
                    HD9008.Globals.StringaTesto[169] = "Mappato Punto di Rugiada a 0 V";
                    HD9008.Globals.StringaTesto[170] = "Mappato Punto di Rugiada a 10 V";
                    // Slots 171 to 182 follow one layout. Low points 171-173 and high points
                    // 174-176 come in the range order 4-20 mA, 0-1 V, 0-10 V, and humidity adds 6.
                    // For example, humidity saved at 10 V is 176 + 6 = 182.
                    HD9008.Globals.StringaTesto[171] = "Salvato calibrazione 4mA T";
                    HD9008.Globals.StringaTesto[172] = "Salvato calibrazione 200mV T";
                    HD9008.Globals.StringaTesto[173] = "Salvato calibrazione 2V T";
                    HD9008.Globals.StringaTesto[174] = "Salvato calibrazione 20mA T";
                    HD9008.Globals.StringaTesto[175] = "Salvato calibrazione 1V T";
                    HD9008.Globals.StringaTesto[176] = "Salvato calibrazione 10V T";
                    // Slot 177 starts the humidity half of the block, at 171 + 6.
                    HD9008.Globals.StringaTesto[177] = "Salvato calibrazione 4mA UR";
                    HD9008.Globals.StringaTesto[178] = "Salvato calibrazione 200mV UR";
                    HD9008.Globals.StringaTesto[179] = "Salvato calibrazione 2V UR";
                    HD9008.Globals.StringaTesto[180] = "Salvato calibrazione 20mA UR";
                    HD9008.Globals.StringaTesto[181] = "Salvato calibrazione 1V UR";
                    HD9008.Globals.StringaTesto[182] = "Salvato calibrazione 10V UR";

                    // Slots 183 and 184 are upper-case commands that enter and leave calibration.
                    HD9008.Globals.StringaTesto[183] = "ABILITA CALIBRAZIONE";
                    HD9008.Globals.StringaTesto[184] = "ESCI DA CALIBRAZIONE";

                    // The trailing space separates a port name appended after it, giving for
                    // example "Porta: COM1".
                    HD9008.Globals.StringaTesto[185] = "Porta: ";

                    // Slot 186 is "PAUSE" in every case except SPA, which has "PAUSA".
                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 labels the manual range setting. The English cases word it "set
                    // RANGE".
                    HD9008.Globals.StringaTesto[187] = "RANGE manuale";
                    // Slot 188 holds the bare humidity abbreviation of this language, the same
                    // "UR" used in slots 18 and 19.
                    HD9008.Globals.StringaTesto[188] = "UR";
                    // Slots 189 to 192 are memory actions in the order read work memory, read
                    // factory memory, compare, reload work memory.
                    HD9008.Globals.StringaTesto[189] = "Leggi Memoria di Lavoro";
                    HD9008.Globals.StringaTesto[190] = "Leggi Memoria di Fabbrica";
                    HD9008.Globals.StringaTesto[191] = "Confronta";
                    HD9008.Globals.StringaTesto[192] = "Ricarica Memoria di Lavoro";
                    // C# does not let a non-empty case fall into the next one, so each language
                    // ends with a break.
                    break;
                // English texts; the POR and BRA cases below hold the same English strings.
                case "ENG":
                    // The English texts write decimals with a point, as in "138.51" and "75.4%",
                    // where ITA, TED, SPA and FRA use a comma.
                    HD9008.Globals.StringaTesto[0] = "Insert the access code";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    HD9008.Globals.StringaTesto[2] = "Temperature";
                    // Slots 3 and 4 shorten "Relative" to "Rel.", while slots 146 and 147 later
                    // spell out "Relative Humidity".
                    HD9008.Globals.StringaTesto[3] = "Rel. Humidity";
                    HD9008.Globals.StringaTesto[4] = "Temperature and Rel. Humidity";
                    HD9008.Globals.StringaTesto[5] = "Temperature";
                    HD9008.Globals.StringaTesto[6] = "Dew Point";
                    HD9008.Globals.StringaTesto[7] = "Temperature & Dew Point";
                    // The English prefix is "m.u." where ITA, SPA and FRA write "u.m." and TED
                    // writes "ME".
                    HD9008.Globals.StringaTesto[8] = "m.u. = °C";
                    HD9008.Globals.StringaTesto[9] = "m.u. = °F";
                    // Slot 10 names the display view, and slot 129 gives the shorter "Display".
                    HD9008.Globals.StringaTesto[10] = "Display visualization";
                    HD9008.Globals.StringaTesto[11] = "Measure unit";
                    HD9008.Globals.StringaTesto[12] = "Setting of visualization type and measure unit";
                    HD9008.Globals.StringaTesto[13] = "Calibration status";
                    HD9008.Globals.StringaTesto[14] = "Serial Number";
                    HD9008.Globals.StringaTesto[15] = "Model";
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Temperature";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Temperature";
                    // English uses "RH" as the humidity abbreviation in slots 18, 19, 188 and the
                    // other humidity labels.
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV RH";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V RH";
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    // The resistance value is written "138.51" here and in slot 64, with a point.
                    HD9008.Globals.StringaTesto[21] = "cal 138.51 ohm";
                    HD9008.Globals.StringaTesto[22] = "temperature at 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "temperature at 20mA / 1V";

                    // The two humidity reference points read "75.4%" and "33.0%" with a point.
                    HD9008.Globals.StringaTesto[24] = "cal 75.4% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[25] = "cal 33.0% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    HD9008.Globals.StringaTesto[29] = "CoeffRH_9008";
                    HD9008.Globals.StringaTesto[30] = "CoeffRH_4817";
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    // Slot 33 is the heading for the coefficient identifiers in slots 29 and 30,
                    // and slot 34 labels memory information.
                    HD9008.Globals.StringaTesto[33] = "RH coefficients";
                    HD9008.Globals.StringaTesto[34] = "Memory Info";

                    HD9008.Globals.StringaTesto[35] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[36] = "Temperature calibration";
                    HD9008.Globals.StringaTesto[37] = "RH 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[38] = "RH calibration";
                    // Slot 39 reads "CAL Log" here, while slot 91 reads "Events LOG"; in ITA both
                    // slots carry one text.
                    HD9008.Globals.StringaTesto[39] = "CAL Log";
                    HD9008.Globals.StringaTesto[40] = "MONITOR";

                    // Slot 41 and slot 73 hold the same "Not Connected".
                    HD9008.Globals.StringaTesto[41] = "Not Connected";
                    HD9008.Globals.StringaTesto[42] = "Program Start";
                    HD9008.Globals.StringaTesto[43] = "T = temperature";
                    // The legend line spells out the "RH" abbreviation used throughout the English
                    // case.
                    HD9008.Globals.StringaTesto[44] = "RH = Rel. Humidity";
                    HD9008.Globals.StringaTesto[45] = "New Instrument?";
                    HD9008.Globals.StringaTesto[46] = "ATTENTION";

                    HD9008.Globals.StringaTesto[47] = "Disconnect";
                    HD9008.Globals.StringaTesto[48] = "Connect";
                    HD9008.Globals.StringaTesto[49] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "RH 4-20 mA calibration";

                    HD9008.Globals.StringaTesto[53] = "Temperature 0-1 V calibration";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "RH 0-1 V calibration";

                    // Slot 57 ends in a colon with no trailing space, unlike the ITA, TED, SPA and
                    // FRA forms.
                    HD9008.Globals.StringaTesto[57] = "Connect with:";
                    HD9008.Globals.StringaTesto[58] = "FACTORY CAL MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    HD9008.Globals.StringaTesto[60] = "Insert new SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Set model name";

                    HD9008.Globals.StringaTesto[63] = "Calibrated Temperature @ 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Calibrated Temperature @ 138.51 Ohm ";
                    // Slots 65 and 66 say "Mapped" in the English cases, while ITA, TED, SPA and
                    // FRA describe a saved value.
                    HD9008.Globals.StringaTesto[65] = "Mapped Temperature @ 4mA ";
                    HD9008.Globals.StringaTesto[66] = "Mapped Temperature @ 20mA ";
                    HD9008.Globals.StringaTesto[67] = "Calibrated temperature NTC at -30°C ";
                    HD9008.Globals.StringaTesto[68] = "Calibrated temperature NTC at 0°C ";
                    HD9008.Globals.StringaTesto[69] = "Calibrated temperature NTC at 80°C ";

                    // Slots 70 and 72 are the humidity confirmations, each with a trailing space.
                    HD9008.Globals.StringaTesto[70] = "Calibrated RH @ 75% ";
                    HD9008.Globals.StringaTesto[72] = "Calibrated RH @ 33% ";

                    HD9008.Globals.StringaTesto[73] = "Not Connected";
                    HD9008.Globals.StringaTesto[74] = "Calibrations not enabled";
                    HD9008.Globals.StringaTesto[75] = "Factory calibrations enabled";
                    HD9008.Globals.StringaTesto[76] = "User calibrations enabled";
                    // Slot 77 names the factory calibration mode between dashes.
                    HD9008.Globals.StringaTesto[77] = "Command enabled only in - Factory Calibration - mode";
                    HD9008.Globals.StringaTesto[78] = "The inserted serial number is wrong";
                    HD9008.Globals.StringaTesto[79] = "Delete the events Log?";
                    // Slots 80 and 81 keep the "\n\n" layout of the other cases, so the question
                    // sits on its own line after an empty line.
                    HD9008.Globals.StringaTesto[80] = "The change of this parameter can affect the RH measure.\n\nContinue?";
                    HD9008.Globals.StringaTesto[81] = "This command resets the factory settings\n\nContinue with this operation?";
                    HD9008.Globals.StringaTesto[82] = "NEW INSTRUMENT";
                    HD9008.Globals.StringaTesto[83] = "Set Values";
                    HD9008.Globals.StringaTesto[84] = "Model";
                    HD9008.Globals.StringaTesto[85] = "SN";
                    // The English captions put "FW" first ("FW Ver.", "FW Date"), where ITA, SPA
                    // and FRA write "Ver. FW".
                    HD9008.Globals.StringaTesto[86] = "FW Ver.";
                    HD9008.Globals.StringaTesto[87] = "FW Date";
                    HD9008.Globals.StringaTesto[88] = "Factory Cal.";
                    HD9008.Globals.StringaTesto[89] = "User Cal.";
                    HD9008.Globals.StringaTesto[90] = "Delete Events Log";
                    HD9008.Globals.StringaTesto[91] = "Events LOG";
                    HD9008.Globals.StringaTesto[92] = "75% RH Calibration";
                    HD9008.Globals.StringaTesto[93] = "33% RH Calibration";
                    HD9008.Globals.StringaTesto[94] = "Calibration";
                    // Slots 95 and 96 are the upper-case memory headings matching the actions in
                    // slots 189 to 192.
                    HD9008.Globals.StringaTesto[95] = "WORK MEMORY";
                    HD9008.Globals.StringaTesto[96] = "FACTORY MEMORY";

                    HD9008.Globals.StringaTesto[97] = "Connection to the transmitter";
                    // Slot 98 is the instruction under the title in slot 97.
                    HD9008.Globals.StringaTesto[98] = "Select the serial port for the transmitter connection";
                    HD9008.Globals.StringaTesto[99] = "Help";
                    // Slot 100 is "About" here and also in TED and SPA.
                    HD9008.Globals.StringaTesto[100] = "About";
                    HD9008.Globals.StringaTesto[101] = "Manual";
                    HD9008.Globals.StringaTesto[102] = "License";
                    // The text is built from 32 segments joined by 31 Environment.NewLine
                    // separators: three lines of introduction, one empty segment and 28 model
                    // lines. NewLine + "" + NewLine gives two separators in a row, which is what
                    // leaves a blank line before the list.
                    HD9008.Globals.StringaTesto[103] = "Application software for Relative Humidity, Dew Point and"
                                                   + System.Environment.NewLine + "Temperature transmitters, with current or voltage analog output."
                                                   + System.Environment.NewLine + "Suitable for the following models:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passive, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passive, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passive, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passive, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passive, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passive, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passive, RH and Temperature (from -40 to 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "License";
                    HD9008.Globals.StringaTesto[105] = "Exit";
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    // Slots 107 to 112 give the three low/high temperature pairs; 109 and 111
                    // carry the same "0 V" text.
                    HD9008.Globals.StringaTesto[107] = "Temperature at 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperature at 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperature at 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperature at 10 V";
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    // Slot 119 ends without a trailing space, like the other languages.
                    HD9008.Globals.StringaTesto[119] = "Information about";
                    HD9008.Globals.StringaTesto[120] = "Version";
                    // Slot 121 breaks its line with "\n", a bare line feed, while slot 103 uses
                    // Environment.NewLine, which on Windows is a carriage return followed by a
                    // line feed.
                    HD9008.Globals.StringaTesto[121] = "The values are not correct.\nMinimum interval 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 and 125 end in a trailing space here and in POR and BRA, while the
                    // ITA forms do not.
                    HD9008.Globals.StringaTesto[124] = "0-10 V RH Calibration ";
                    HD9008.Globals.StringaTesto[125] = "0-10 V Temperature Calibration ";
                    HD9008.Globals.StringaTesto[126] = "4-20 mA Calibration";
                    HD9008.Globals.StringaTesto[127] = "0-1 V Calibration";
                    HD9008.Globals.StringaTesto[128] = "0-10 V Calibration";
                    // Slot 129 is the short "Display" caption.
                    HD9008.Globals.StringaTesto[129] = "Display";
                    // Slot 130 heads the dew-point mapping with its end points in 131 to 138.
                    HD9008.Globals.StringaTesto[130] = "Dew Point Mapping";
                    HD9008.Globals.StringaTesto[131] = "Dew Point at 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Dew Point at 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[134] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    HD9008.Globals.StringaTesto[139] = "Mapped Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[140] = "Mapped Dew Point at 20mA";
                    HD9008.Globals.StringaTesto[141] = "Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[142] = "Dew Point at 20mA";
                    // Slot 143 places "DP" before the full name.
                    HD9008.Globals.StringaTesto[143] = "DP Dew Point";
                    HD9008.Globals.StringaTesto[144] = "cal Temperature 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Temperature 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Relative Humidity 4mA";
                    // Slots 146 and 147 spell out "Relative Humidity" rather than "RH".
                    HD9008.Globals.StringaTesto[147] = "cal Relative Humidity 20mA";
                    HD9008.Globals.StringaTesto[148] = "Temperature at 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperature at 20mA";
                    HD9008.Globals.StringaTesto[150] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[151] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Temperature 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Temperature 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Relative Humidity 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Relative Humidity 1V";
                    HD9008.Globals.StringaTesto[156] = "Temperature at 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperature at 1V";
                    HD9008.Globals.StringaTesto[158] = "Dew Point at 0V";
                    HD9008.Globals.StringaTesto[159] = "Dew Point at 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Temperature 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Temperature 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Relative Humidity 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Relative Humidity 10 V";
                    HD9008.Globals.StringaTesto[164] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperature at 10 V";
                    // Slots 166 to 168 say "Saved" where slots 65 and 66 say "Mapped" for the
                    // current-output values.
                    HD9008.Globals.StringaTesto[166] = "Saved Temperature value @ 0 V ";
                    HD9008.Globals.StringaTesto[167] = "Saved Temperature value @ 1 V ";
                    HD9008.Globals.StringaTesto[168] = "Saved Temperature value @ 10 V ";
                    HD9008.Globals.StringaTesto[169] = "Mapped Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[170] = "Mapped Dew Point at 10 V";
                    // Slots 171 to 182 use the offset layout, with low points first, then high
                    // points, and humidity six slots after temperature.
                    HD9008.Globals.StringaTesto[171] = "Saved calibration 4mA T";
                    HD9008.Globals.StringaTesto[172] = "Saved calibration 200mV T";
                    HD9008.Globals.StringaTesto[173] = "Saved calibration 2V T";
                    HD9008.Globals.StringaTesto[174] = "Saved calibration 20mA T";
                    HD9008.Globals.StringaTesto[175] = "Saved calibration 1V T";
                    HD9008.Globals.StringaTesto[176] = "Saved calibration 10V T";
                    HD9008.Globals.StringaTesto[177] = "Saved calibration 4mA RH";
                    HD9008.Globals.StringaTesto[178] = "Saved calibration 200mV RH";
                    HD9008.Globals.StringaTesto[179] = "Saved calibration 2V RH";
                    HD9008.Globals.StringaTesto[180] = "Saved calibration 20mA RH";
                    HD9008.Globals.StringaTesto[181] = "Saved calibration 1V RH";
                    HD9008.Globals.StringaTesto[182] = "Saved calibration 10V RH";

                    // Slots 183 and 184 put the noun first: "CALIBRATION ENABLE" and "CALIBRATION
                    // EXIT".
                    HD9008.Globals.StringaTesto[183] = "CALIBRATION ENABLE";
                    HD9008.Globals.StringaTesto[184] = "CALIBRATION EXIT";

                    // The trailing space separates an appended port name.
                    HD9008.Globals.StringaTesto[185] = "Port: ";

                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 reads "set RANGE" in the English cases.
                    HD9008.Globals.StringaTesto[187] = "set RANGE";
                    // Slot 188 holds the bare English abbreviation "RH".
                    HD9008.Globals.StringaTesto[188] = "RH";
                    HD9008.Globals.StringaTesto[189] = "Read Work Memory";
                    HD9008.Globals.StringaTesto[190] = "Read Factory Memory";
                    HD9008.Globals.StringaTesto[191] = "Compare";
                    HD9008.Globals.StringaTesto[192] = "Reload Work Memory";
                    // This break ends the English case; POR and BRA repeat its texts below.
                    break;
                // German texts. Here "rF" replaces RH/UR and slots 29 and 30 change their prefix
                // to "CoeffRF", so code that compares these labels as keys would not match in
                // German.
                case "TED":
                    // The German texts abbreviate calibration as "Kal" where the other cases write
                    // "cal". Like ITA, they write decimals with a comma.
                    HD9008.Globals.StringaTesto[0] = "Zugangscode eingeben";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    HD9008.Globals.StringaTesto[2] = "Temperatur";
                    HD9008.Globals.StringaTesto[3] = "Relative Feuchte";
                    HD9008.Globals.StringaTesto[4] = "Temperatur und Relative Feuchte";
                    HD9008.Globals.StringaTesto[5] = "Temperatur";
                    HD9008.Globals.StringaTesto[6] = "Taupunkt";
                    HD9008.Globals.StringaTesto[7] = "Temperatur und Taupunkt";
                    // The German prefix is "ME" where the other cases write "u.m." or "m.u.".
                    HD9008.Globals.StringaTesto[8] = "ME = °C";
                    HD9008.Globals.StringaTesto[9] = "ME = °F";
                    HD9008.Globals.StringaTesto[10] = "Displayanzeige";
                    HD9008.Globals.StringaTesto[11] = "Maßeinheit";
                    // Slot 12 ends with a trailing space in German.
                    HD9008.Globals.StringaTesto[12] = "Anzeige und Maßeinheit einstellen ";
                    HD9008.Globals.StringaTesto[13] = "Kalibrierstatus";
                    HD9008.Globals.StringaTesto[14] = "Seriennummer";
                    HD9008.Globals.StringaTesto[15] = "Modell";
                    HD9008.Globals.StringaTesto[16] = "Kal 4mA / 200mV Temperatur";
                    HD9008.Globals.StringaTesto[17] = "Kal 20mA / 1V Temperatur";
                    // Slots 18 and 19 use "rF" as the humidity abbreviation, as the rest of the
                    // German case does.
                    HD9008.Globals.StringaTesto[18] = "Kal 4mA / 200mV rF";
                    HD9008.Globals.StringaTesto[19] = "Kal 20mA / 1V rF";
                    HD9008.Globals.StringaTesto[20] = "Kal 100 Ohm";
                    // The resistance value is written "138,51" with a comma.
                    HD9008.Globals.StringaTesto[21] = "Kal 138,51 Ohm";
                    HD9008.Globals.StringaTesto[22] = "Temperatur bei 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "Temperatur bei 20mA / 1V";
                    // German writes "bei" in place of "@" before the reference temperature.
                    HD9008.Globals.StringaTesto[24] = "Kal 75,4% rF bei T=20°C";
                    HD9008.Globals.StringaTesto[25] = "Kal 33,0% rF bei T=20°C";
                    HD9008.Globals.StringaTesto[26] = "Kal NTC t = -30°C";
                    // Slots 27 and 28 have no padding, so "0°C" and "80°C" come directly after "=
                    // ". These labels are two and one characters shorter than the padded forms
                    // used in the other cases.
                    HD9008.Globals.StringaTesto[27] = "Kal NTC t = 0°C";
                    HD9008.Globals.StringaTesto[28] = "Kal NTC t = 80°C";
                    // The digits after the underscore match all other cases; only the prefix reads
                    // "CoeffRF".
                    HD9008.Globals.StringaTesto[29] = "CoeffRF_9008";
                    HD9008.Globals.StringaTesto[30] = "CoeffRF_4817";
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    // Slot 33 keeps "rF" after the noun: "Koeffizienten rF".
                    HD9008.Globals.StringaTesto[33] = "Koeffizienten rF";
                    HD9008.Globals.StringaTesto[34] = "Speicher Info";

                    HD9008.Globals.StringaTesto[35] = "Kalibrierung 4-20 mA Temperatur";
                    HD9008.Globals.StringaTesto[36] = "Kalibrierung Temperatur";
                    HD9008.Globals.StringaTesto[37] = "Kalibrierung 4-20 mA rF";
                    HD9008.Globals.StringaTesto[38] = "Kalibrierung rF";
                    // Slot 39 and slot 91 both read "LOG EREIGNISSE" in German.
                    HD9008.Globals.StringaTesto[39] = "LOG EREIGNISSE";
                    HD9008.Globals.StringaTesto[40] = "MONITOR";

                    // Slot 41 and slot 73 both read "Nicht angeschlossen".
                    HD9008.Globals.StringaTesto[41] = "Nicht angeschlossen";
                    HD9008.Globals.StringaTesto[42] = "Programmstart";
                    HD9008.Globals.StringaTesto[43] = "T = Temperatur";
                    // The legend spells out "rF" in lower case.
                    HD9008.Globals.StringaTesto[44] = "rF = relative Feuchte";
                    HD9008.Globals.StringaTesto[45] = "Neues Gerät?";
                    HD9008.Globals.StringaTesto[46] = "ACHTUNG";

                    HD9008.Globals.StringaTesto[47] = "Trennen";
                    // Texts such as this one contain non-ASCII letters (ß, ä, ö, ü). They reach
                    // the array intact only if the source file is read in the encoding it was
                    // saved with.
                    HD9008.Globals.StringaTesto[48] = "Anschließen";
                    HD9008.Globals.StringaTesto[49] = "Kalibrierung 4-20 mA Temperatur";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "Kalibrierung 4-20 mA rF";

                    HD9008.Globals.StringaTesto[53] = "Kalibrierung 0-1 V Temperatur";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "Kalibrierung 0-1 V rF";

                    // Slot 57 keeps the trailing space after the colon.
                    HD9008.Globals.StringaTesto[57] = "Angeschlossen an: ";
                    // Slots 58 to 62 stay English in German.
                    HD9008.Globals.StringaTesto[58] = "FACTORY CAL MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    HD9008.Globals.StringaTesto[60] = "Insert new SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Set model name";

                    // Slots 63 and 64 are English but write "at" in place of "@", and slot 64 has
                    // no trailing space.
                    HD9008.Globals.StringaTesto[63] = "Calibrated Temperature at 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Calibrated Temperature at 138,51 Ohm";
                    // Slots 65 and 66 put the verb "gespeichert" at the end and keep a trailing
                    // space.
                    HD9008.Globals.StringaTesto[65] = "Temperaturwert bei 4mA gespeichert ";
                    HD9008.Globals.StringaTesto[66] = "Temperaturwert bei 20mA gespeichert ";
                    // Slots 67 to 69 end in "kalibriert" with no trailing space.
                    HD9008.Globals.StringaTesto[67] = "Temperatur NTC bei -30°C kalibriert";
                    HD9008.Globals.StringaTesto[68] = "Temperatur NTC bei 0°C kalibriert";
                    HD9008.Globals.StringaTesto[69] = "Temperatur NTC bei 80°C kalibriert";
                    // The humidity confirmations in 70 and 72 use "rF" and have no trailing space.
                    HD9008.Globals.StringaTesto[70] = "Kalibrierung rF bei 75% gespeichert";
                    HD9008.Globals.StringaTesto[72] = "Kalibrierung rF bei 33% gespeichert";

                    HD9008.Globals.StringaTesto[73] = "Nicht angeschlossen";
                    HD9008.Globals.StringaTesto[74] = "Kalibrierungen nicht freigegeben";
                    HD9008.Globals.StringaTesto[75] = "Werkseitige Kalibrierungen freigegeben";
                    HD9008.Globals.StringaTesto[76] = "Benutzerseitige Kalibrierungen freigegeben";
                    // Slot 77 names the factory mode between dashes, as the other cases do.
                    HD9008.Globals.StringaTesto[77] = "Befehl nur im Modus - Werkseitige Kalibrierungen- freigegeben";
                    HD9008.Globals.StringaTesto[78] = "Unkorrekte Seriennummer";
                    HD9008.Globals.StringaTesto[79] = "Log der Ereignisse löschen?";
                    // Slot 80 joins the abbreviation into the compound "rF-Messung", and the
                    // "\n\n" layout is kept.
                    HD9008.Globals.StringaTesto[80] = "Die Änderung dieses Parameters kann die rF-Messung beeinträchtigen.\n\nFortfahren?";
                    HD9008.Globals.StringaTesto[81] = "Über diesen Befehl wird der werkseitige Speicher zurückgesetzt\n\nVorgang ausführen?";
                    // Slot 82 is the upper-case form of slot 45, written with "Ä".
                    HD9008.Globals.StringaTesto[82] = "NEUES GERÄT";
                    HD9008.Globals.StringaTesto[83] = "Eingestellte Werte";
                    HD9008.Globals.StringaTesto[84] = "Modell";
                    HD9008.Globals.StringaTesto[85] = "SN";
                    // Slots 86 and 87 keep "FW" after the noun: "Ver. FW" and "Datum FW".
                    HD9008.Globals.StringaTesto[86] = "Ver. FW";
                    HD9008.Globals.StringaTesto[87] = "Datum FW";
                    HD9008.Globals.StringaTesto[88] = "Werks. Kal.";
                    HD9008.Globals.StringaTesto[89] = "Benutzers. Kal.";
                    HD9008.Globals.StringaTesto[90] = "Log Ereignisse löschen";
                    HD9008.Globals.StringaTesto[91] = "LOG EREIGNISSE";
                    HD9008.Globals.StringaTesto[92] = "Kalibrierung rF 75%";
                    HD9008.Globals.StringaTesto[93] = "Kalibrierung rF 33%";
                    HD9008.Globals.StringaTesto[94] = "Kalibrierung";
                    // Slots 95 and 96 are upper-case memory headings.
                    HD9008.Globals.StringaTesto[95] = "ARBEITSSPEICHER";
                    HD9008.Globals.StringaTesto[96] = "WERKSEITIGER SPEICHER";

                    HD9008.Globals.StringaTesto[97] = "Angeschlossen an Transmitter";
                    HD9008.Globals.StringaTesto[98] = "Serielle Schnittstelle für den Transmitteranschluss auswählen";
                    // Slots 99 and 100 keep the English "Help" and "About" in German.
                    HD9008.Globals.StringaTesto[99] = "Help";
                    HD9008.Globals.StringaTesto[100] = "About";
                    HD9008.Globals.StringaTesto[101] = "Anleitung";
                    HD9008.Globals.StringaTesto[102] = "Lizenz";
                    // The German description has the same 32 segments as the other cases, in the
                    // same model order.
                    HD9008.Globals.StringaTesto[103] = "Support Software Transmitter für relative Feuchte, Temperatur und"
                                                   + System.Environment.NewLine + "Taupunkt mit analogem Strom- oder Spannungsausgang."
                                                   + System.Environment.NewLine + "Kommt für folgende Modelle zur Anwendung:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Aktiv, rF (Temperatur von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Aktiv, Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Aktiv, rF und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Aktiv, DP und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Aktiv, rF (Temperatur von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Aktiv, Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Aktiv, rF und Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Aktiv, rF (Temperatur von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Aktiv, Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Aktiv, rF und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Aktiv, DP und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Aktiv, rF (Temperatur von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Aktiv, Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Aktiv, rF und Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Aktiv, rF (Temperatur von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Aktiv, Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Aktiv, rF und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Aktiv, DP und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Aktiv, rF (Temperatur von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Aktiv, Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Aktiv, rF und Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passiv, rF (Temperatur von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passiv, Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passiv, rF und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passiv, DP und Temperatur (von -20 bis 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passiv, rF (Temperatur von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passiv, Temperatur (von -40 bis 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passiv, rF und Temperature (von -40 bis 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "Lizenz";
                    // Slot 105 is the German exit command.
                    HD9008.Globals.StringaTesto[105] = "Beenden";
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    HD9008.Globals.StringaTesto[107] = "Temperatur bei 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperatur bei 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperatur bei 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperatur bei 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperatur bei 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperatur bei 10 V";
                    // Slots 113 to 118 use "bei" in place of "@".
                    HD9008.Globals.StringaTesto[113] = "T bei 4mA";
                    HD9008.Globals.StringaTesto[114] = "T bei 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T bei 0 V";
                    HD9008.Globals.StringaTesto[116] = "T bei 1 V";
                    HD9008.Globals.StringaTesto[117] = "T bei 0 V";
                    HD9008.Globals.StringaTesto[118] = "T bei 10 V";
                    // Slot 119 ends on a preposition with no trailing space.
                    HD9008.Globals.StringaTesto[119] = "Informationen über";
                    HD9008.Globals.StringaTesto[120] = "Version";
                    // Slot 121 keeps the 25°C minimum and a bare "\n" break.
                    HD9008.Globals.StringaTesto[121] = "Unkorrekte Werte.\nMinimale Größe 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 to 128 start with "Kalibrierung", followed by the range.
                    HD9008.Globals.StringaTesto[124] = "Kalibrierung 0-10 V rF";
                    HD9008.Globals.StringaTesto[125] = "Kalibrierung 0-10 V Temperatur";
                    HD9008.Globals.StringaTesto[126] = "Kalibrierung 4-20 mA";
                    HD9008.Globals.StringaTesto[127] = "Kalibrierung 0-1 V";
                    HD9008.Globals.StringaTesto[128] = "Kalibrierung 0-10 V";
                    HD9008.Globals.StringaTesto[129] = "Anzeige";
                    // Slot 130 uses the verb "zuordnen" for the mapping heading.
                    HD9008.Globals.StringaTesto[130] = "Taupunkt zuordnen";
                    HD9008.Globals.StringaTesto[131] = "Taupunkt bei 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Taupunkt bei 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Taupunkt bei 0 V";
                    HD9008.Globals.StringaTesto[134] = "Taupunkt bei 10 V";
                    // Slots 135 to 138 use "DP bei" in place of "DP @".
                    HD9008.Globals.StringaTesto[135] = "DP bei 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP bei 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP bei 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP bei 10 V";
                    // Slots 139 and 140 end in "zugeordnet", matching slots 169 and 170.
                    HD9008.Globals.StringaTesto[139] = "Taupunkt bei 4mA zugeordnet";
                    HD9008.Globals.StringaTesto[140] = "Taupunkt bei 20mA zugeordnet";
                    HD9008.Globals.StringaTesto[141] = "Taupunkt bei 4mA";
                    HD9008.Globals.StringaTesto[142] = "Taupunkt bei 20mA";
                    HD9008.Globals.StringaTesto[143] = "DP Taupunkt";
                    // Slots 144, 145, 152, 153, 160 and 161 put "bei" before the value; the
                    // humidity labels 146, 147, 154, 155, 162 and 163 do not.
                    HD9008.Globals.StringaTesto[144] = "Kal Temperatur bei 4mA";
                    HD9008.Globals.StringaTesto[145] = "Kal Temperatur bei 20mA";
                    HD9008.Globals.StringaTesto[146] = "Kal Relative Feuchte 4mA";
                    HD9008.Globals.StringaTesto[147] = "Kal Relative Feuchte 20mA";
                    HD9008.Globals.StringaTesto[148] = "Temperatur bei 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperatur bei 20mA";
                    HD9008.Globals.StringaTesto[150] = "Taupunkt bei 0 V";
                    HD9008.Globals.StringaTesto[151] = "Taupunkt bei 10 V";
                    // Slots 152 to 155 are the 0-1 V labels, at slot 144 + 8.
                    HD9008.Globals.StringaTesto[152] = "Kal Temperatur bei 200mV";
                    HD9008.Globals.StringaTesto[153] = "Kal Temperatur bei 1V";
                    HD9008.Globals.StringaTesto[154] = "Kal Relative Feuchte 200mV";
                    HD9008.Globals.StringaTesto[155] = "Kal Relative Feuchte 1V";
                    HD9008.Globals.StringaTesto[156] = "Temperatur bei 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperatur bei 1V";
                    HD9008.Globals.StringaTesto[158] = "Taupunkt bei 0V";
                    HD9008.Globals.StringaTesto[159] = "Taupunkt bei 10V";
                    HD9008.Globals.StringaTesto[160] = "Kal Temperatur bei 2 V";
                    HD9008.Globals.StringaTesto[161] = "Kal Temperatur bei 10 V";
                    HD9008.Globals.StringaTesto[162] = "Kal Relative Feuchte 2 V";
                    HD9008.Globals.StringaTesto[163] = "Kal Relative Feuchte 10 V";
                    HD9008.Globals.StringaTesto[164] = "Temperatur bei 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperatur bei 10 V";
                    // Slots 166 to 168 keep a trailing space after "gespeichert".
                    HD9008.Globals.StringaTesto[166] = "Temperaturwert bei 0 V gespeichert ";
                    HD9008.Globals.StringaTesto[167] = "Temperaturwert bei 1 V gespeichert ";
                    HD9008.Globals.StringaTesto[168] = "Temperaturwert bei 10 V gespeichert ";
                    HD9008.Globals.StringaTesto[169] = "Taupunkt bei 0 V zugeordnet";
                    HD9008.Globals.StringaTesto[170] = "Taupunkt bei 10 V zugeordnet";
                    // Slots 171 to 182 end with "gespeichert" and no trailing space.
                    HD9008.Globals.StringaTesto[171] = "Kalibrierung 4mA T gespeichert";
                    HD9008.Globals.StringaTesto[172] = "Kalibrierung 200mV T gespeichert";
                    HD9008.Globals.StringaTesto[173] = "Kalibrierung 2V T gespeichert";
                    HD9008.Globals.StringaTesto[174] = "Kalibrierung 20mA T gespeichert";
                    HD9008.Globals.StringaTesto[175] = "Kalibrierung 1V T gespeichert";
                    HD9008.Globals.StringaTesto[176] = "Kalibrierung 10V T gespeichert";
                    HD9008.Globals.StringaTesto[177] = "Kalibrierung 4mA rF gespeichert";
                    HD9008.Globals.StringaTesto[178] = "Kalibrierung 200mV rF gespeichert";
                    HD9008.Globals.StringaTesto[179] = "Kalibrierung 2V rF gespeichert";
                    HD9008.Globals.StringaTesto[180] = "Kalibrierung 20mA rF gespeichert";
                    HD9008.Globals.StringaTesto[181] = "Kalibrierung 1V rF gespeichert";
                    HD9008.Globals.StringaTesto[182] = "Kalibrierung 10V rF gespeichert";

                    // Slots 183 and 184 are upper-case commands.
                    HD9008.Globals.StringaTesto[183] = "KALIBRIERUNG AKTIVIEREN";
                    HD9008.Globals.StringaTesto[184] = "KALIBRIERUNG BEENDEN";

                    // Slot 185 keeps the trailing space.
                    HD9008.Globals.StringaTesto[185] = "Port: ";

                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 uses "Manuell" after "RANGE".
                    HD9008.Globals.StringaTesto[187] = "RANGE Manuell";
                    // Slot 188 is "RF" in capitals here, while the other German labels write "rF".
                    HD9008.Globals.StringaTesto[188] = "RF";
                    // Slots 189 to 192 are the German memory actions, in the shared order.
                    HD9008.Globals.StringaTesto[189] = "Arbeitsspeicher einlesen";
                    HD9008.Globals.StringaTesto[190] = "Werks. Speicher einlesen";
                    HD9008.Globals.StringaTesto[191] = "Vergleichen";
                    HD9008.Globals.StringaTesto[192] = "Arbeitsspeicher aufladen";
                    // This break ends the German case.
                    break;
                // Spanish texts. Unlike the other cases, START and STOP in slots 31 and 32 are
                // translated, so code must not test button text against the literal "START" or
                // "STOP".
                case "SPA":
                    // Spanish replaces "Login" in slot 1 with "Entrada" and writes decimals with a
                    // comma.
                    HD9008.Globals.StringaTesto[0] = "Insertar el código de acceso";
                    HD9008.Globals.StringaTesto[1] = "Entrada";
                    HD9008.Globals.StringaTesto[2] = "Temperatura";
                    HD9008.Globals.StringaTesto[3] = "Humedad Relativa";
                    HD9008.Globals.StringaTesto[4] = "Temperatura y Humedad Relativa";
                    HD9008.Globals.StringaTesto[5] = "Temperatura";
                    // Slots 6 and 7 use "Punto de Rocío".
                    HD9008.Globals.StringaTesto[6] = "Punto de Rocío";
                    HD9008.Globals.StringaTesto[7] = "Temperatura y Punto de Rocío";
                    HD9008.Globals.StringaTesto[8] = "u.m. = °C";
                    HD9008.Globals.StringaTesto[9] = "u.m. = °F";
                    // Slot 10 is the display caption; slot 129 gives its short form.
                    HD9008.Globals.StringaTesto[10] = "Visualización en el visor";
                    HD9008.Globals.StringaTesto[11] = "Unidad de medida";
                    HD9008.Globals.StringaTesto[12] = "Configuración del tipo de visualización y unidad de medida";
                    HD9008.Globals.StringaTesto[13] = "Estado de las calibraciones";
                    HD9008.Globals.StringaTesto[14] = "Número de serie";
                    HD9008.Globals.StringaTesto[15] = "Modelo";
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Temperatura";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Temperatura";
                    // Spanish uses "HR" as the humidity abbreviation.
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV HR";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V HR";
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    HD9008.Globals.StringaTesto[21] = "cal 138,51 ohm";
                    // Spanish writes "de" in place of "at" before the output value.
                    HD9008.Globals.StringaTesto[22] = "temperatura de 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "temperatura de 20mA / 1V";

                    // The humidity points read "75,4%" and "33,0%".
                    HD9008.Globals.StringaTesto[24] = "cal 75,4% HR @ T=20°C";
                    HD9008.Globals.StringaTesto[25] = "cal 33,0% HR @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    // Slots 29 and 30 spell the prefix "CoefRH"; the suffixes after the underscore
                    // are unchanged.
                    HD9008.Globals.StringaTesto[29] = "CoefRH_9008";
                    HD9008.Globals.StringaTesto[30] = "CoefRH_4817";
                    // "INICIALIZAR" has 11 characters and "BLOQUEAR" 8, against 5 and 4 for START
                    // and STOP.
                    HD9008.Globals.StringaTesto[31] = "INICIALIZAR";
                    HD9008.Globals.StringaTesto[32] = "BLOQUEAR";
                    HD9008.Globals.StringaTesto[33] = "Coeficientes HR";
                    HD9008.Globals.StringaTesto[34] = "Memoria Info";
                    HD9008.Globals.StringaTesto[35] = "Calibración 4-20 mA Temperatura";
                    HD9008.Globals.StringaTesto[36] = "Calibración Temperatura";
                    HD9008.Globals.StringaTesto[37] = "Calibración 4-20 mA HR";
                    HD9008.Globals.StringaTesto[38] = "Calibración HR";
                    // Slot 39 and slot 91 both read "LOG EVENTOS".
                    HD9008.Globals.StringaTesto[39] = "LOG EVENTOS";
                    // Slot 40 is "VISUALIZADOR" here rather than "MONITOR".
                    HD9008.Globals.StringaTesto[40] = "VISUALIZADOR";

                    // Slot 41 capitalises "Conectado", while slot 73 writes "conectado".
                    HD9008.Globals.StringaTesto[41] = "No Conectado";
                    HD9008.Globals.StringaTesto[42] = "Inicialización del Programa";
                    HD9008.Globals.StringaTesto[43] = "T = temperatura";
                    HD9008.Globals.StringaTesto[44] = "HR = humedad relativa";
                    // Slot 45 opens with the inverted question mark "¿", as slots 79 to 81 do.
                    HD9008.Globals.StringaTesto[45] = "¿Instrumento Nuevo?";
                    // Slot 46 uses "CUIDADO" as the warning caption.
                    HD9008.Globals.StringaTesto[46] = "CUIDADO";

                    HD9008.Globals.StringaTesto[47] = "Disconectar";
                    HD9008.Globals.StringaTesto[48] = "Conectar";
                    HD9008.Globals.StringaTesto[49] = "Calibración 4-20 mA Temperatura";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "Calibración 4-20 mA HR";

                    HD9008.Globals.StringaTesto[53] = "Calibración 0-1 V Temperatura";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "Calibración 0-1 V HR";

                    HD9008.Globals.StringaTesto[57] = "Conectado con: ";
                    // SPA translates slots 58 to 62 in full; slot 58 is the longest of them.
                    HD9008.Globals.StringaTesto[58] = "MODALIDAD DE CAL. POR LA EMPRESA ENCENDIDA";
                    HD9008.Globals.StringaTesto[59] = "MODALIDAD DE CAL. ENCENDIDA";
                    // Slot 60 still ends in "SN=" with no space, so an appended number joins the
                    // "=" directly.
                    HD9008.Globals.StringaTesto[60] = "Insertar un nuevo SN=";
                    HD9008.Globals.StringaTesto[61] = "INICIALIZACION DE CAL.";
                    HD9008.Globals.StringaTesto[62] = "Configurar el nombre del modelo";

                    // Slots 63 and 64 put "Calibrada" last and end with a trailing space.
                    HD9008.Globals.StringaTesto[63] = "Temperatura @ 100 Ohm Calibrada ";
                    HD9008.Globals.StringaTesto[64] = "Temperatura @ 138,51 Ohm Calibrada ";
                    HD9008.Globals.StringaTesto[65] = "Valor de temperatura @ 4mA salvado ";
                    HD9008.Globals.StringaTesto[66] = "Valor de temperatura @ 20mA salvado ";
                    HD9008.Globals.StringaTesto[67] = "Temperatura NTC at -30°C Calibrada ";
                    HD9008.Globals.StringaTesto[68] = "Temperatura NTC at 0°C Calibrada ";
                    HD9008.Globals.StringaTesto[69] = "Temperatura NTC at 80°C Calibrada ";

                    // Slots 70 and 72 end in "salvada" with no trailing space.
                    HD9008.Globals.StringaTesto[70] = "Calibración HR @ 75% salvada";
                    HD9008.Globals.StringaTesto[72] = "Calibración HR @ 33% salvada";

                    HD9008.Globals.StringaTesto[73] = "No conectado";
                    HD9008.Globals.StringaTesto[74] = "Calibraciones no habilitadas";
                    HD9008.Globals.StringaTesto[75] = "Calibraciones por la empresa habilitadas";
                    HD9008.Globals.StringaTesto[76] = "Calibraciones del usuario habilitadas";
                    // Slot 77 uses "Mando" for command.
                    HD9008.Globals.StringaTesto[77] = "Mando habilitado sólo en modalidad - Calibración por la empresa-";
                    HD9008.Globals.StringaTesto[78] = "El número de serie insertado no es correcto";
                    // Slots 79 to 81 open their questions with "¿"; 80 and 81 keep the "\n\n"
                    // layout.
                    HD9008.Globals.StringaTesto[79] = "¿Quieres borrar el Log de los eventos?";
                    HD9008.Globals.StringaTesto[80] = "Cambiando este parámetro, se puede alterar la medida de HR.\n\n¿Quieres seguir?";
                    HD9008.Globals.StringaTesto[81] = "Con este mando se Resetea la memoria por la empresa\n\n¿Quieres realizar esta operación?";
                    HD9008.Globals.StringaTesto[82] = "NUEVO INSTRUMENTO";
                    HD9008.Globals.StringaTesto[83] = "Valores configurados";
                    HD9008.Globals.StringaTesto[84] = "Modelo";
                    // Slot 85 is "SN" here as in every case.
                    HD9008.Globals.StringaTesto[85] = "SN";
                    HD9008.Globals.StringaTesto[86] = "Ver. FW";
                    HD9008.Globals.StringaTesto[87] = "Fecha FW";
                    // Slots 88 and 89 use "Empresa" and "Usuario" for factory and user.
                    HD9008.Globals.StringaTesto[88] = "Cal. Empresa";
                    HD9008.Globals.StringaTesto[89] = "Cal. Usuario";
                    HD9008.Globals.StringaTesto[90] = "Borrar Log eventos";
                    HD9008.Globals.StringaTesto[91] = "LOG EVENTOS";
                    HD9008.Globals.StringaTesto[92] = "Calibración HR 75%";
                    HD9008.Globals.StringaTesto[93] = "Calibración HR 33%";
                    HD9008.Globals.StringaTesto[94] = "Calibración";
                    // Slots 95 and 96 are the upper-case memory headings.
                    HD9008.Globals.StringaTesto[95] = "MEMORIA DE TRABAJO";
                    HD9008.Globals.StringaTesto[96] = "MEMORIA POR LA EMPRESA";

                    HD9008.Globals.StringaTesto[97] = "Conexión con el transmisor";
                    // Slot 98 is the instruction under slot 97.
                    HD9008.Globals.StringaTesto[98] = "Elige el puerto serial para la conexión con el transmisor";
                    // Slots 99 and 100 keep the English "Help" and "About".
                    HD9008.Globals.StringaTesto[99] = "Help";
                    HD9008.Globals.StringaTesto[100] = "About";
                    HD9008.Globals.StringaTesto[101] = "Manual";
                    HD9008.Globals.StringaTesto[102] = "Licencia";
                    // The Spanish description has the same 32 segments as the other cases.
                    HD9008.Globals.StringaTesto[103] = "Software de suporte para transmisores de humedad relativa, temperatura"
                                                   + System.Environment.NewLine + "y punto de rocío, con salida analógica en corriente o en tensión."
                                                   + System.Environment.NewLine + "Se aplica con los modelos siguientes:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Activo, HR (Temperatura de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Activo, Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Activo, HR y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Activo, DP y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Activo, HR (Temperatura de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Activo, Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Activo, HR y Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Activo, HR (Temperatura de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Activo, Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Activo, HR y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Activo, DP y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Activo, HR (Temperatura de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Activo, Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Activo, HR y Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Activo, HR (Temperatura de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Activo, Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Activo, HR y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Activo, DP y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Activo, HR (Temperatura de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Activo, Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Activo, HR y Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Pasivo, HR (Temperatura de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Pasivo, Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Pasivo, HR y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Pasivo, DP y Temperatura (de -20 a 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Pasivo, HR (Temperatura de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Pasivo, Temperatura (de -40 a 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Pasivo, HR y Temperatura (de -40 a 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "Licencia";
                    // Slot 105 is "Salir".
                    HD9008.Globals.StringaTesto[105] = "Salir";
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    // Slots 107 to 112 write "de" before the value.
                    HD9008.Globals.StringaTesto[107] = "Temperatura de 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperatura de 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperatura de 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperatura de 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperatura de 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperatura de 10 V";
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    // Slot 119 ends on "sobre" with no trailing space.
                    HD9008.Globals.StringaTesto[119] = "Informaciones sobre";
                    HD9008.Globals.StringaTesto[120] = "Versión";
                    // Slot 121 keeps the 25°C minimum and a bare "\n".
                    HD9008.Globals.StringaTesto[121] = "Los valores insertados no son correctos.\nAmplitud mínima 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    HD9008.Globals.StringaTesto[124] = "Calibración 0-10 V HR";
                    HD9008.Globals.StringaTesto[125] = "Calibración 0-10 V Temperatura";
                    HD9008.Globals.StringaTesto[126] = "Calibración 4-20 mA";
                    HD9008.Globals.StringaTesto[127] = "Calibración 0-1 V";
                    HD9008.Globals.StringaTesto[128] = "Calibración 0-10 V";
                    HD9008.Globals.StringaTesto[129] = "Visualización";
                    // Slot 130 heads the dew-point mapping as "Mapa".
                    HD9008.Globals.StringaTesto[130] = "Mapa del punto de rocío";
                    HD9008.Globals.StringaTesto[131] = "Punto de Rocío de 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Punto de Rocío de 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Punto de Rocío de 0 V";
                    HD9008.Globals.StringaTesto[134] = "Punto de Rocío de 10 V";
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    // Slots 139 and 140 end in "mapado", as do slots 169 and 170.
                    HD9008.Globals.StringaTesto[139] = "Punto de Rocío de 4mA mapado";
                    HD9008.Globals.StringaTesto[140] = "Punto de Rocío de 20mA mapado";
                    HD9008.Globals.StringaTesto[141] = "Punto de Rocío de 4mA";
                    HD9008.Globals.StringaTesto[142] = "Punto de Rocío de 20mA";
                    HD9008.Globals.StringaTesto[143] = "DP Punto de Rocío de";
                    // The calibration labels keep the lower-case "cal" prefix, as in ITA and ENG.
                    HD9008.Globals.StringaTesto[144] = "cal Temperatura 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Temperatura 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Humedad Relativa 4mA";
                    HD9008.Globals.StringaTesto[147] = "cal Humedad Relativa 20mA";
                    HD9008.Globals.StringaTesto[148] = "Temperatura de 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperatura de 20mA";
                    HD9008.Globals.StringaTesto[150] = "Punto de Rocío de 0 V";
                    HD9008.Globals.StringaTesto[151] = "Punto de Rocío de 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Temperatura 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Temperatura 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Humedad Relativa 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Humedad Relativa 1V";
                    HD9008.Globals.StringaTesto[156] = "Temperatura de 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperatura de 1V";
                    HD9008.Globals.StringaTesto[158] = "Punto de Rocío de 0V";
                    HD9008.Globals.StringaTesto[159] = "Punto de Rocío de 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Temperatura 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Temperatura 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Humedad Relativa 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Humedad Relativa 10 V";
                    HD9008.Globals.StringaTesto[164] = "Temperatura de 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperatura de 10 V";
                    // Slots 166 to 168 end in "salvado" with no trailing space.
                    HD9008.Globals.StringaTesto[166] = "Valor de Temperatura @ 0 V salvado";
                    HD9008.Globals.StringaTesto[167] = "Valor de Temperatura @ 1 V salvado";
                    HD9008.Globals.StringaTesto[168] = "Valor de Temperatura @ 10 V salvado";
                    HD9008.Globals.StringaTesto[169] = "Punto de Rocío de 0 V mapado";
                    HD9008.Globals.StringaTesto[170] = "Punto de Rocío de 10 V mapado";
                    // Slots 171 to 182 end in "salvada" and follow the shared offset layout.
                    HD9008.Globals.StringaTesto[171] = "Calibración 4mA T salvada";
                    HD9008.Globals.StringaTesto[172] = "Calibración 200mV T salvada";
                    HD9008.Globals.StringaTesto[173] = "Calibración 2V T salvada";
                    HD9008.Globals.StringaTesto[174] = "Calibración 20mA T salvada";
                    HD9008.Globals.StringaTesto[175] = "Calibración 1V T salvada";
                    HD9008.Globals.StringaTesto[176] = "Calibración 10V T salvada";
                    HD9008.Globals.StringaTesto[177] = "Calibración  4mA HR salvada";
                    HD9008.Globals.StringaTesto[178] = "Calibración 200mV HR salvada";
                    HD9008.Globals.StringaTesto[179] = "Calibración 2V HR salvada";
                    HD9008.Globals.StringaTesto[180] = "Calibración  20mA HR salvada";
                    HD9008.Globals.StringaTesto[181] = "Calibración  1V HR salvada";
                    HD9008.Globals.StringaTesto[182] = "Calibración  10V HR salvada";

                    // Slots 183 and 184 are upper-case commands.
                    HD9008.Globals.StringaTesto[183] = "HÁBILITAR CALIBRACIÓN";
                    HD9008.Globals.StringaTesto[184] = "SALIR DE LA CALIBRACIÓN";

                    // Slot 185 uses "Puerto" and keeps the trailing space.
                    HD9008.Globals.StringaTesto[185] = "Puerto: ";

                    // Slot 186 is the only translated form of PAUSE.
                    HD9008.Globals.StringaTesto[186] = "PAUSA";
                    // Slot 187 uses "RANGO".
                    HD9008.Globals.StringaTesto[187] = "RANGO manual";
                    HD9008.Globals.StringaTesto[188] = "HR";
                    // Slots 189 to 192 are the Spanish memory actions in the shared order.
                    HD9008.Globals.StringaTesto[189] = "Leer la Memoria de Trabajo";
                    HD9008.Globals.StringaTesto[190] = "Leer la Memoria por la Empresa";
                    // Slot 191 uses "Cotejar" for compare.
                    HD9008.Globals.StringaTesto[191] = "Cotejar";
                    HD9008.Globals.StringaTesto[192] = "Recargar la Memoria de Trabajo";
                    // This break ends the Spanish case.
                    break;
                // French texts. Slot 89 onward and slot 99 translate "Help" as "Aide", the only
                // case that does.
                case "FRA":
                    // French apostrophes such as "d'accès" need no escape inside a double-quoted
                    // C# literal.
                    HD9008.Globals.StringaTesto[0] = "Insérer le code d'accès";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    // French texts carry accents such as "é", which must survive the encoding of
                    // the source file.
                    HD9008.Globals.StringaTesto[2] = "Température";
                    HD9008.Globals.StringaTesto[3] = "Humidité Relative";
                    HD9008.Globals.StringaTesto[4] = "Température et humidité Relative";
                    HD9008.Globals.StringaTesto[5] = "Température";
                    HD9008.Globals.StringaTesto[6] = "Point de Rosée";
                    HD9008.Globals.StringaTesto[7] = "Température et point de rosée";
                    HD9008.Globals.StringaTesto[8] = "u.m. = °C";
                    HD9008.Globals.StringaTesto[9] = "u.m. = °F";
                    // Slot 10 uses "Affichage", and slot 129 keeps the same word alone.
                    HD9008.Globals.StringaTesto[10] = "Affichage sur l'écran";
                    HD9008.Globals.StringaTesto[11] = "Unité de mesure";
                    HD9008.Globals.StringaTesto[12] = "Réglage du type d'affichage et unité de mesure";
                    // Slot 13 begins with the accented capital "É".
                    HD9008.Globals.StringaTesto[13] = "État des calibrages";
                    HD9008.Globals.StringaTesto[14] = "Numéro de série";
                    HD9008.Globals.StringaTesto[15] = "Modèle";
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Température";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Température";
                    // French uses "HR" as the humidity abbreviation in most labels.
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV HR";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V HR";
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    // The resistance value is written with a comma, "138,51".
                    HD9008.Globals.StringaTesto[21] = "cal 138,51 ohm";
                    // French writes "à" before the output value.
                    HD9008.Globals.StringaTesto[22] = "température à 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "température à 20mA / 1V";

                    // The humidity points use a comma.
                    HD9008.Globals.StringaTesto[24] = "cal 75,4% HR @ T=20°C";
                    HD9008.Globals.StringaTesto[25] = "cal 33,0% HR @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    // Slots 29 and 30 are identical to the ITA and English forms.
                    HD9008.Globals.StringaTesto[29] = "CoeffRH_9008";
                    HD9008.Globals.StringaTesto[30] = "CoeffRH_4817";
                    // Slots 31 and 32 keep the English START and STOP.
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    HD9008.Globals.StringaTesto[33] = "Coefficients HR";
                    HD9008.Globals.StringaTesto[34] = "Mémoire Info";

                    HD9008.Globals.StringaTesto[35] = "Calibrage 4-20 mA Température";
                    HD9008.Globals.StringaTesto[36] = "Calibrage Température";
                    HD9008.Globals.StringaTesto[37] = "Calibrage 4-20 mA HR";
                    HD9008.Globals.StringaTesto[38] = "Calibrage HR";
                    // Slot 39 and slot 91 both read "LOG ÉVÉNEMENTS".
                    HD9008.Globals.StringaTesto[39] = "LOG ÉVÉNEMENTS";
                    // Slot 40 is "MONITEUR".
                    HD9008.Globals.StringaTesto[40] = "MONITEUR";

                    HD9008.Globals.StringaTesto[41] = "Non Connecté";
                    HD9008.Globals.StringaTesto[42] = "Début Programme";
                    HD9008.Globals.StringaTesto[43] = "T = température";
                    HD9008.Globals.StringaTesto[44] = "HR = humidité relative";
                    // Slot 45 has no space before the question mark.
                    HD9008.Globals.StringaTesto[45] = "Nouvel instrument?";
                    HD9008.Globals.StringaTesto[46] = "ATTENTION";

                    HD9008.Globals.StringaTesto[47] = "Déconnecter";
                    HD9008.Globals.StringaTesto[48] = "Connecter";
                    HD9008.Globals.StringaTesto[49] = "Calibrage 4-20 mA Température";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "Calibrage 4-20 mA HR";

                    HD9008.Globals.StringaTesto[53] = "Calibrage 0-1 V Température";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "Calibrage 0-1 V UR";

                    HD9008.Globals.StringaTesto[57] = "Connecté avec: ";
                    // FRA translates 58, 60 and 62 and keeps 59 and 61 in English.
                    HD9008.Globals.StringaTesto[58] = "CAL USINE MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    // Slot 60 still ends in "SN=".
                    HD9008.Globals.StringaTesto[60] = "Insérer nouveau SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Régler nom modèle";

                    // Slot 63 has no trailing space, while slot 64 has one.
                    HD9008.Globals.StringaTesto[63] = "Température calibrée @ 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Température calibrée @ 138,51 Ohm ";
                    // Slots 65 and 66 end in "enregistrée" with a trailing space.
                    HD9008.Globals.StringaTesto[65] = "Valeur de température @ 4mA enregistrée ";
                    HD9008.Globals.StringaTesto[66] = "Valeur de température @ 20mA enregistrée ";
                    // Slots 67 to 69 use "à" and keep a trailing space.
                    HD9008.Globals.StringaTesto[67] = "Température calibrée NTC à -30°C ";
                    HD9008.Globals.StringaTesto[68] = "Température calibrée NTC à 0°C ";
                    HD9008.Globals.StringaTesto[69] = "Température calibrée NTC à 80°C ";

                    // Slots 70 and 72 end in "enregistré" with a trailing space.
                    HD9008.Globals.StringaTesto[70] = "Calibrage HR @ 75% enregistré ";
                    HD9008.Globals.StringaTesto[72] = "Calibrage HR @ 33% enregistré ";

                    HD9008.Globals.StringaTesto[73] = "Non Connecté";
                    HD9008.Globals.StringaTesto[74] = "Calibrages non habilités";
                    // Slots 75 to 77 use "usine" for factory.
                    HD9008.Globals.StringaTesto[75] = "Calibrages d'usine habilités";
                    HD9008.Globals.StringaTesto[76] = "Calibrages utilisateur habilités";
                    // Slot 77 contains "modalité" followed by the factory mode between dashes.
                    HD9008.Globals.StringaTesto[77] = "Commande habilitée seulement en modalité  - Calibrage d'usine -";
                    HD9008.Globals.StringaTesto[78] = "Le numéro de série inséré n'est pas correct";
                    HD9008.Globals.StringaTesto[79] = "Voulez-vous effacer le log d'événements?";
                    // Slots 80 and 81 keep the "\n\n" layout.
                    HD9008.Globals.StringaTesto[80] = "La modification de ce paramètre peut altérer la mesure de RH.\n\nContinuer?";
                    HD9008.Globals.StringaTesto[81] = "Cette commande réinitialise la mémoire d'usine\n\nProcéder à cette opération?";
                    HD9008.Globals.StringaTesto[82] = "NOUVEL INSTRUMENT";
                    HD9008.Globals.StringaTesto[83] = "Valeurs insérées";
                    HD9008.Globals.StringaTesto[84] = "Modèle";
                    HD9008.Globals.StringaTesto[85] = "SN";
                    HD9008.Globals.StringaTesto[86] = "Ver. FW";
                    HD9008.Globals.StringaTesto[87] = "Date FW";
                    // Slots 88 and 89 use "Usine" and "Utilisateur".
                    HD9008.Globals.StringaTesto[88] = "Cal. Usine";
                    HD9008.Globals.StringaTesto[89] = "Cal. Utilisateur";
                    HD9008.Globals.StringaTesto[90] = "Effacer Log événements";
                    HD9008.Globals.StringaTesto[91] = "LOG ÉVÉNEMENTS";
                    HD9008.Globals.StringaTesto[92] = "Calibrage HR 75%";
                    HD9008.Globals.StringaTesto[93] = "Calibrage HR 33%";
                    HD9008.Globals.StringaTesto[94] = "Calibrage";
                    // Slots 95 and 96 are upper-case headings with accents.
                    HD9008.Globals.StringaTesto[95] = "MÉMOIRE DE TRAVAIL";
                    HD9008.Globals.StringaTesto[96] = "MÉMOIRE D'USINE";

                    HD9008.Globals.StringaTesto[97] = "Connexion avec le transmetteur";
                    HD9008.Globals.StringaTesto[98] = "Sélectionner le port série pour la connexion avec le transmetteur";
                    HD9008.Globals.StringaTesto[99] = "Aide";
                    // Slot 100 ends on "de" with no trailing space, like slot 119.
                    HD9008.Globals.StringaTesto[100] = "A propos de";
                    HD9008.Globals.StringaTesto[101] = "Manuel";
                    HD9008.Globals.StringaTesto[102] = "Licence";
                    // The French description has the same 32 segments as the other cases.
                    HD9008.Globals.StringaTesto[103] = "Logiciel de support pour transmetteurs d'humidité relative, température et"
                                                   + System.Environment.NewLine + "point de rosée, avec sortie analogique en courant ou en tension."
                                                   + System.Environment.NewLine + "S'applique aux modèle suivants:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Actif, HR (Température de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Actif, Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Actif, HR et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Actif, DP et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Actif, HR (Température de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Actif, Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Actif, HR et Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Actif, HR (Température de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Actif, Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Actif, HR et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Actif, DP et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Actif, HR (Température de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Actif, Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Actif, HR et Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Actif, HR (Température de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Actif, Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Actif, HR et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Actif, DP et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Actif, HR (Température de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Actif, Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Actif, HR et Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passif, HR (Température de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passif, Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passif, HR et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passif, DP et Température (de -20 à 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passif, HR (Température de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passif, Température (de -40 à 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passif, HR et Température (de -40 à 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "Licence";
                    // Slot 105 is "Sortir".
                    HD9008.Globals.StringaTesto[105] = "Sortir";
                    // Slot 106 keeps the English "Help" even here, where slot 99 reads "Aide".
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    // Slots 107 to 112 use "à" before the value.
                    HD9008.Globals.StringaTesto[107] = "Température à 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Température à 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Température à 0 V";
                    HD9008.Globals.StringaTesto[110] = "Température à 1 V";
                    HD9008.Globals.StringaTesto[111] = "Température à 0 V";
                    HD9008.Globals.StringaTesto[112] = "Température à 10 V";
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    // Slot 119 ends on "sur" with no trailing space.
                    HD9008.Globals.StringaTesto[119] = "Informations sur";
                    HD9008.Globals.StringaTesto[120] = "Version";
                    // Slot 121 keeps the 25°C minimum and a bare "\n".
                    HD9008.Globals.StringaTesto[121] = "Les valeurs insérées ne sont pas correctes.\nAmpleur minimum 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 to 128 start with "Calibrage".
                    HD9008.Globals.StringaTesto[124] = "Calibrage 0-10 V HR";
                    HD9008.Globals.StringaTesto[125] = "Calibrage 0-10 V Température";
                    HD9008.Globals.StringaTesto[126] = "Calibrage 4-20 mA";
                    HD9008.Globals.StringaTesto[127] = "Calibrage 0-1 V";
                    HD9008.Globals.StringaTesto[128] = "Calibrage 0-10 V";
                    HD9008.Globals.StringaTesto[129] = "Affichage";
                    // Slot 130 uses "Carte du point de rosée".
                    HD9008.Globals.StringaTesto[130] = "Carte du point de rosée";
                    HD9008.Globals.StringaTesto[131] = "Point de Rosée à 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Point de Rosée à 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Point de Rosée à 0 V";
                    HD9008.Globals.StringaTesto[134] = "Point de Rosée à 10 V";
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    // Slots 139 and 140 reuse the "Carte du" prefix of slot 130, as do slots 169
                    // and 170.
                    HD9008.Globals.StringaTesto[139] = "Carte du Point de Rosée à 4mA";
                    HD9008.Globals.StringaTesto[140] = "Carte du Point de Rosée à 20mA";
                    HD9008.Globals.StringaTesto[141] = "Point de Rosée à 4mA";
                    HD9008.Globals.StringaTesto[142] = "Point de Rosée à 20mA";
                    HD9008.Globals.StringaTesto[143] = "DP Point de Rosée";
                    // The calibration labels keep the lower-case "cal" prefix.
                    HD9008.Globals.StringaTesto[144] = "cal Température 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Température 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Humidité Relative 4mA";
                    HD9008.Globals.StringaTesto[147] = "cal Humidité Relative 20mA";
                    HD9008.Globals.StringaTesto[148] = "Température à 4mA";
                    HD9008.Globals.StringaTesto[149] = "Température à 20mA";
                    HD9008.Globals.StringaTesto[150] = "Point de Rosée à 0 V";
                    HD9008.Globals.StringaTesto[151] = "Point de Rosée à 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Température 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Température 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Humidité Relative 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Humidité Relative 1V";
                    HD9008.Globals.StringaTesto[156] = "Température à 0V";
                    HD9008.Globals.StringaTesto[157] = "Température à 1V";
                    HD9008.Globals.StringaTesto[158] = "Point de Rosée à 0V";
                    HD9008.Globals.StringaTesto[159] = "Point de Rosée à 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Température 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Température 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Humidité Relative 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Humidité Relative 10 V";
                    HD9008.Globals.StringaTesto[164] = "Température à 0 V";
                    HD9008.Globals.StringaTesto[165] = "Température à 10 V";
                    // Slots 166 to 168 end in "enregistrée" with a trailing space.
                    HD9008.Globals.StringaTesto[166] = "Valeur de Température @ 0 V enregistrée ";
                    HD9008.Globals.StringaTesto[167] = "Valeur de Température @ 1 V enregistrée ";
                    HD9008.Globals.StringaTesto[168] = "Valeur de Température @ 10 V enregistrée ";
                    HD9008.Globals.StringaTesto[169] = "Carte du Point de Rosée à 0 V";
                    HD9008.Globals.StringaTesto[170] = "Carte du Point de Rosée à 10 V";
                    // Slots 171 to 182 end in "enregistré" and follow the shared offset layout.
                    HD9008.Globals.StringaTesto[171] = "Calibrage 4mA T enregistré";
                    HD9008.Globals.StringaTesto[172] = "Calibrage 200mV T enregistré";
                    HD9008.Globals.StringaTesto[173] = "Calibrage 2V T enregistré";
                    HD9008.Globals.StringaTesto[174] = "Calibrage 20mA T enregistré";
                    HD9008.Globals.StringaTesto[175] = "Calibrage 1V T enregistré";
                    HD9008.Globals.StringaTesto[176] = "Calibrage 10V T enregistré";
                    HD9008.Globals.StringaTesto[177] = "Calibrage 4mA HR enregistré";
                    HD9008.Globals.StringaTesto[178] = "Calibrage 200mV HR enregistré";
                    HD9008.Globals.StringaTesto[179] = "Calibrage 2V HR enregistré";
                    HD9008.Globals.StringaTesto[180] = "Calibrage 20mA HR enregistré";
                    HD9008.Globals.StringaTesto[181] = "Calibrage 1V HR enregistré";
                    HD9008.Globals.StringaTesto[182] = "Calibrage 10V HR enregistré";

                    // Slots 183 and 184 are upper-case commands.
                    HD9008.Globals.StringaTesto[183] = "HABILITER CALIBRAGE";
                    HD9008.Globals.StringaTesto[184] = "SORTIR DE CALIBRAGE";

                    // Slot 185 keeps the trailing space.
                    HD9008.Globals.StringaTesto[185] = "Port: ";

                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 uses "PLAGE".
                    HD9008.Globals.StringaTesto[187] = "PLAGE manuelle";
                    HD9008.Globals.StringaTesto[188] = "HR";
                    // Slots 189 to 192 are the French memory actions in the shared order.
                    HD9008.Globals.StringaTesto[189] = "Lire Mémoire de Travail";
                    HD9008.Globals.StringaTesto[190] = "Lire Mémoire d'Usine";
                    HD9008.Globals.StringaTesto[191] = "Comparer";
                    HD9008.Globals.StringaTesto[192] = "Recharger Mémoire de Travail";
                    // This break ends the French case.
                    break;
                // Portuguese selection currently loads the English texts unchanged; a translation
                // goes here slot by slot.
                case "POR":
                    // Every text from here to the break matches the ENG case slot for slot,
                    // including the point decimals and the colon without a trailing space in slot
                    // 57. An edit made to ENG alone leaves this case with the older text.
                    HD9008.Globals.StringaTesto[0] = "Insert the access code";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    HD9008.Globals.StringaTesto[2] = "Temperature";
                    HD9008.Globals.StringaTesto[3] = "Rel. Humidity";
                    HD9008.Globals.StringaTesto[4] = "Temperature and Rel. Humidity";
                    HD9008.Globals.StringaTesto[5] = "Temperature";
                    HD9008.Globals.StringaTesto[6] = "Dew Point";
                    HD9008.Globals.StringaTesto[7] = "Temperature & Dew Point";
                    HD9008.Globals.StringaTesto[8] = "m.u. = °C";
                    HD9008.Globals.StringaTesto[9] = "m.u. = °F";
                    HD9008.Globals.StringaTesto[10] = "Display visualization";
                    HD9008.Globals.StringaTesto[11] = "Measure unit";
                    HD9008.Globals.StringaTesto[12] = "Setting of visualization type and measure unit";
                    HD9008.Globals.StringaTesto[13] = "Calibration status";
                    HD9008.Globals.StringaTesto[14] = "Serial Number";
                    HD9008.Globals.StringaTesto[15] = "Model";
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Temperature";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Temperature";
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV RH";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V RH";
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    // Slot 21 is written "138.51" with a point, as in ENG.
                    HD9008.Globals.StringaTesto[21] = "cal 138.51 ohm";
                    HD9008.Globals.StringaTesto[22] = "temperature at 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "temperature at 20mA / 1V";

                    // The humidity points use the English point decimals.
                    HD9008.Globals.StringaTesto[24] = "cal 75.4% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[25] = "cal 33.0% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    // Slots 29 and 30 hold the same identifiers as ENG, ITA and FRA.
                    HD9008.Globals.StringaTesto[29] = "CoeffRH_9008";
                    HD9008.Globals.StringaTesto[30] = "CoeffRH_4817";
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    HD9008.Globals.StringaTesto[33] = "RH coefficients";
                    HD9008.Globals.StringaTesto[34] = "Memory Info";

                    HD9008.Globals.StringaTesto[35] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[36] = "Temperature calibration";
                    HD9008.Globals.StringaTesto[37] = "RH 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[38] = "RH calibration";
                    // Slot 39 is "CAL Log" and slot 91 "Events LOG", as in ENG.
                    HD9008.Globals.StringaTesto[39] = "CAL Log";
                    HD9008.Globals.StringaTesto[40] = "MONITOR";

                    HD9008.Globals.StringaTesto[41] = "Not Connected";
                    HD9008.Globals.StringaTesto[42] = "Program Start";
                    HD9008.Globals.StringaTesto[43] = "T = temperature";
                    HD9008.Globals.StringaTesto[44] = "RH = Rel. Humidity";
                    HD9008.Globals.StringaTesto[45] = "New Instrument?";
                    HD9008.Globals.StringaTesto[46] = "ATTENTION";

                    HD9008.Globals.StringaTesto[47] = "Disconnect";
                    HD9008.Globals.StringaTesto[48] = "Connect";
                    HD9008.Globals.StringaTesto[49] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "RH 4-20 mA calibration";

                    HD9008.Globals.StringaTesto[53] = "Temperature 0-1 V calibration";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "RH 0-1 V calibration";

                    // Slot 57 has no trailing space after the colon, as in ENG.
                    HD9008.Globals.StringaTesto[57] = "Connect with:";
                    HD9008.Globals.StringaTesto[58] = "FACTORY CAL MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    HD9008.Globals.StringaTesto[60] = "Insert new SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Set model name";

                    HD9008.Globals.StringaTesto[63] = "Calibrated Temperature @ 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Calibrated Temperature @ 138.51 Ohm ";
                    // Slots 65 and 66 read "Mapped", as in ENG.
                    HD9008.Globals.StringaTesto[65] = "Mapped Temperature @ 4mA ";
                    HD9008.Globals.StringaTesto[66] = "Mapped Temperature @ 20mA ";
                    HD9008.Globals.StringaTesto[67] = "Calibrated temperature NTC at -30°C ";
                    HD9008.Globals.StringaTesto[68] = "Calibrated temperature NTC at 0°C ";
                    HD9008.Globals.StringaTesto[69] = "Calibrated temperature NTC at 80°C ";

                    HD9008.Globals.StringaTesto[70] = "Calibrated RH @ 75% ";
                    HD9008.Globals.StringaTesto[72] = "Calibrated RH @ 33% ";

                    HD9008.Globals.StringaTesto[73] = "Not Connected";
                    HD9008.Globals.StringaTesto[74] = "Calibrations not enabled";
                    HD9008.Globals.StringaTesto[75] = "Factory calibrations enabled";
                    HD9008.Globals.StringaTesto[76] = "User calibrations enabled";
                    HD9008.Globals.StringaTesto[77] = "Command enabled only in - Factory Calibration - mode";
                    HD9008.Globals.StringaTesto[78] = "The inserted serial number is wrong";
                    HD9008.Globals.StringaTesto[79] = "Delete the events Log?";
                    // Slots 80 and 81 keep the "\n\n" layout.
                    HD9008.Globals.StringaTesto[80] = "The change of this parameter can affect the RH measure.\n\nContinue?";
                    HD9008.Globals.StringaTesto[81] = "This command resets the factory settings\n\nContinue with this operation?";
                    HD9008.Globals.StringaTesto[82] = "NEW INSTRUMENT";
                    HD9008.Globals.StringaTesto[83] = "Set Values";
                    HD9008.Globals.StringaTesto[84] = "Model";
                    HD9008.Globals.StringaTesto[85] = "SN";
                    HD9008.Globals.StringaTesto[86] = "FW Ver.";
                    HD9008.Globals.StringaTesto[87] = "FW Date";
                    HD9008.Globals.StringaTesto[88] = "Factory Cal.";
                    HD9008.Globals.StringaTesto[89] = "User Cal.";
                    HD9008.Globals.StringaTesto[90] = "Delete Events Log";
                    HD9008.Globals.StringaTesto[91] = "Events LOG";
                    HD9008.Globals.StringaTesto[92] = "75% RH Calibration";
                    HD9008.Globals.StringaTesto[93] = "33% RH Calibration";
                    HD9008.Globals.StringaTesto[94] = "Calibration";
                    HD9008.Globals.StringaTesto[95] = "WORK MEMORY";
                    HD9008.Globals.StringaTesto[96] = "FACTORY MEMORY";

                    HD9008.Globals.StringaTesto[97] = "Connection to the transmitter";
                    HD9008.Globals.StringaTesto[98] = "Select the serial port for the transmitter connection";
                    // Slots 99 and 100 are "Help" and "About", as in ENG.
                    HD9008.Globals.StringaTesto[99] = "Help";
                    HD9008.Globals.StringaTesto[100] = "About";
                    HD9008.Globals.StringaTesto[101] = "Manual";
                    HD9008.Globals.StringaTesto[102] = "License";
                    // The description has the same 32 segments as the English case.
                    HD9008.Globals.StringaTesto[103] = "Application software for Relative Humidity, Dew Point and"
                                                   + System.Environment.NewLine + "Temperature transmitters, with current or voltage analog output."
                                                   + System.Environment.NewLine + "Suitable for the following models:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passive, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passive, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passive, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passive, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passive, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passive, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passive, RH and Temperature (from -40 to 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "License";
                    HD9008.Globals.StringaTesto[105] = "Exit";
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    HD9008.Globals.StringaTesto[107] = "Temperature at 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperature at 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperature at 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperature at 10 V";
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    HD9008.Globals.StringaTesto[119] = "Information about";
                    HD9008.Globals.StringaTesto[120] = "Version";
                    // Slot 121 keeps the 25°C minimum and a bare "\n".
                    HD9008.Globals.StringaTesto[121] = "The values are not correct.\nMinimum interval 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 and 125 end with a trailing space, as in ENG.
                    HD9008.Globals.StringaTesto[124] = "0-10 V RH Calibration ";
                    HD9008.Globals.StringaTesto[125] = "0-10 V Temperature Calibration ";
                    HD9008.Globals.StringaTesto[126] = "4-20 mA Calibration";
                    HD9008.Globals.StringaTesto[127] = "0-1 V Calibration";
                    HD9008.Globals.StringaTesto[128] = "0-10 V Calibration";
                    HD9008.Globals.StringaTesto[129] = "Display";
                    HD9008.Globals.StringaTesto[130] = "Dew Point Mapping";
                    HD9008.Globals.StringaTesto[131] = "Dew Point at 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Dew Point at 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[134] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    HD9008.Globals.StringaTesto[139] = "Mapped Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[140] = "Mapped Dew Point at 20mA";
                    HD9008.Globals.StringaTesto[141] = "Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[142] = "Dew Point at 20mA";
                    HD9008.Globals.StringaTesto[143] = "DP Dew Point";
                    HD9008.Globals.StringaTesto[144] = "cal Temperature 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Temperature 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Relative Humidity 4mA";
                    HD9008.Globals.StringaTesto[147] = "cal Relative Humidity 20mA";
                    HD9008.Globals.StringaTesto[148] = "Temperature at 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperature at 20mA";
                    HD9008.Globals.StringaTesto[150] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[151] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Temperature 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Temperature 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Relative Humidity 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Relative Humidity 1V";
                    HD9008.Globals.StringaTesto[156] = "Temperature at 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperature at 1V";
                    HD9008.Globals.StringaTesto[158] = "Dew Point at 0V";
                    HD9008.Globals.StringaTesto[159] = "Dew Point at 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Temperature 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Temperature 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Relative Humidity 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Relative Humidity 10 V";
                    HD9008.Globals.StringaTesto[164] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperature at 10 V";
                    HD9008.Globals.StringaTesto[166] = "Saved Temperature value @ 0 V ";
                    HD9008.Globals.StringaTesto[167] = "Saved Temperature value @ 1 V ";
                    HD9008.Globals.StringaTesto[168] = "Saved Temperature value @ 10 V ";
                    HD9008.Globals.StringaTesto[169] = "Mapped Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[170] = "Mapped Dew Point at 10 V";
                    // Slots 171 to 182 follow the shared offset layout, with English wording.
                    HD9008.Globals.StringaTesto[171] = "Saved calibration 4mA T";
                    HD9008.Globals.StringaTesto[172] = "Saved calibration 200mV T";
                    HD9008.Globals.StringaTesto[173] = "Saved calibration 2V T";
                    HD9008.Globals.StringaTesto[174] = "Saved calibration 20mA T";
                    HD9008.Globals.StringaTesto[175] = "Saved calibration 1V T";
                    HD9008.Globals.StringaTesto[176] = "Saved calibration 10V T";
                    HD9008.Globals.StringaTesto[177] = "Saved calibration 4mA RH";
                    HD9008.Globals.StringaTesto[178] = "Saved calibration 200mV RH";
                    HD9008.Globals.StringaTesto[179] = "Saved calibration 2V RH";
                    HD9008.Globals.StringaTesto[180] = "Saved calibration 20mA RH";
                    HD9008.Globals.StringaTesto[181] = "Saved calibration 1V RH";
                    HD9008.Globals.StringaTesto[182] = "Saved calibration 10V RH";

                    HD9008.Globals.StringaTesto[183] = "CALIBRATION ENABLE";
                    HD9008.Globals.StringaTesto[184] = "CALIBRATION EXIT";

                    // Slot 185 keeps the trailing space.
                    HD9008.Globals.StringaTesto[185] = "Port: ";

                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 reads "set RANGE", as in ENG.
                    HD9008.Globals.StringaTesto[187] = "set RANGE";
                    HD9008.Globals.StringaTesto[188] = "RH";
                    HD9008.Globals.StringaTesto[189] = "Read Work Memory";
                    HD9008.Globals.StringaTesto[190] = "Read Factory Memory";
                    HD9008.Globals.StringaTesto[191] = "Compare";
                    HD9008.Globals.StringaTesto[192] = "Reload Work Memory";
                    // This break ends the POR case.
                    break;

                // Brazilian selection also loads the English texts unchanged, identical to the POR
                // case.
                case "BRA":
                    // Every text from here to the break matches the ENG and POR cases slot for
                    // slot. ENG, POR and BRA therefore give the same screen texts.
                    HD9008.Globals.StringaTesto[0] = "Insert the access code";
                    HD9008.Globals.StringaTesto[1] = "Login";
                    HD9008.Globals.StringaTesto[2] = "Temperature";
                    HD9008.Globals.StringaTesto[3] = "Rel. Humidity";
                    HD9008.Globals.StringaTesto[4] = "Temperature and Rel. Humidity";
                    HD9008.Globals.StringaTesto[5] = "Temperature";
                    HD9008.Globals.StringaTesto[6] = "Dew Point";
                    HD9008.Globals.StringaTesto[7] = "Temperature & Dew Point";
                    HD9008.Globals.StringaTesto[8] = "m.u. = °C";
                    HD9008.Globals.StringaTesto[9] = "m.u. = °F";
                    HD9008.Globals.StringaTesto[10] = "Display visualization";
                    HD9008.Globals.StringaTesto[11] = "Measure unit";
                    HD9008.Globals.StringaTesto[12] = "Setting of visualization type and measure unit";
                    HD9008.Globals.StringaTesto[13] = "Calibration status";
                    HD9008.Globals.StringaTesto[14] = "Serial Number";
                    HD9008.Globals.StringaTesto[15] = "Model";
                    HD9008.Globals.StringaTesto[16] = "cal 4mA / 200mV Temperature";
                    HD9008.Globals.StringaTesto[17] = "cal 20mA / 1V Temperature";
                    HD9008.Globals.StringaTesto[18] = "cal 4mA / 200mV RH";
                    HD9008.Globals.StringaTesto[19] = "cal 20mA / 1V RH";
                    HD9008.Globals.StringaTesto[20] = "cal 100 ohm";
                    // Slot 21 uses the point decimal "138.51".
                    HD9008.Globals.StringaTesto[21] = "cal 138.51 ohm";
                    HD9008.Globals.StringaTesto[22] = "temperature at 4mA / 0V";
                    HD9008.Globals.StringaTesto[23] = "temperature at 20mA / 1V";

                    // The humidity points use point decimals.
                    HD9008.Globals.StringaTesto[24] = "cal 75.4% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[25] = "cal 33.0% RH @ T=20°C";
                    HD9008.Globals.StringaTesto[26] = "cal NTC t = -30°C";
                    HD9008.Globals.StringaTesto[27] = "cal NTC t =   0°C";
                    HD9008.Globals.StringaTesto[28] = "cal NTC t =  80°C";
                    HD9008.Globals.StringaTesto[29] = "CoeffRH_9008";
                    HD9008.Globals.StringaTesto[30] = "CoeffRH_4817";
                    HD9008.Globals.StringaTesto[31] = "START";
                    HD9008.Globals.StringaTesto[32] = "STOP";
                    HD9008.Globals.StringaTesto[33] = "RH coefficients";
                    HD9008.Globals.StringaTesto[34] = "Memory Info";

                    HD9008.Globals.StringaTesto[35] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[36] = "Temperature calibration";
                    HD9008.Globals.StringaTesto[37] = "RH 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[38] = "RH calibration";
                    // Slot 39 is "CAL Log" and slot 91 "Events LOG", as in ENG.
                    HD9008.Globals.StringaTesto[39] = "CAL Log";
                    HD9008.Globals.StringaTesto[40] = "MONITOR";

                    HD9008.Globals.StringaTesto[41] = "Not Connected";
                    HD9008.Globals.StringaTesto[42] = "Program Start";
                    HD9008.Globals.StringaTesto[43] = "T = temperature";
                    HD9008.Globals.StringaTesto[44] = "RH = Rel. Humidity";
                    HD9008.Globals.StringaTesto[45] = "New Instrument?";
                    HD9008.Globals.StringaTesto[46] = "ATTENTION";

                    HD9008.Globals.StringaTesto[47] = "Disconnect";
                    HD9008.Globals.StringaTesto[48] = "Connect";
                    HD9008.Globals.StringaTesto[49] = "Temperature 4-20 mA calibration";
                    HD9008.Globals.StringaTesto[50] = "4 mA";
                    HD9008.Globals.StringaTesto[51] = "20 mA";
                    HD9008.Globals.StringaTesto[52] = "RH 4-20 mA calibration";

                    HD9008.Globals.StringaTesto[53] = "Temperature 0-1 V calibration";
                    HD9008.Globals.StringaTesto[54] = "200 mV";
                    HD9008.Globals.StringaTesto[55] = "1 V";
                    HD9008.Globals.StringaTesto[56] = "RH 0-1 V calibration";

                    // Slot 57 has no trailing space after the colon.
                    HD9008.Globals.StringaTesto[57] = "Connect with:";
                    HD9008.Globals.StringaTesto[58] = "FACTORY CAL MODE ON";
                    HD9008.Globals.StringaTesto[59] = "CAL MODE ON";
                    HD9008.Globals.StringaTesto[60] = "Insert new SN=";
                    HD9008.Globals.StringaTesto[61] = "CAL START";
                    HD9008.Globals.StringaTesto[62] = "Set model name";

                    HD9008.Globals.StringaTesto[63] = "Calibrated Temperature @ 100 Ohm";
                    HD9008.Globals.StringaTesto[64] = "Calibrated Temperature @ 138.51 Ohm ";
                    // Slots 65 and 66 read "Mapped", as in ENG.
                    HD9008.Globals.StringaTesto[65] = "Mapped Temperature @ 4mA ";
                    HD9008.Globals.StringaTesto[66] = "Mapped Temperature @ 20mA ";
                    HD9008.Globals.StringaTesto[67] = "Calibrated temperature NTC at -30°C ";
                    HD9008.Globals.StringaTesto[68] = "Calibrated temperature NTC at 0°C ";
                    HD9008.Globals.StringaTesto[69] = "Calibrated temperature NTC at 80°C ";

                    HD9008.Globals.StringaTesto[70] = "Calibrated RH @ 75% ";
                    HD9008.Globals.StringaTesto[72] = "Calibrated RH @ 33% ";

                    HD9008.Globals.StringaTesto[73] = "Not Connected";
                    HD9008.Globals.StringaTesto[74] = "Calibrations not enabled";
                    HD9008.Globals.StringaTesto[75] = "Factory calibrations enabled";
                    HD9008.Globals.StringaTesto[76] = "User calibrations enabled";
                    HD9008.Globals.StringaTesto[77] = "Command enabled only in - Factory Calibration - mode";
                    HD9008.Globals.StringaTesto[78] = "The inserted serial number is wrong";
                    HD9008.Globals.StringaTesto[79] = "Delete the events Log?";
                    // Slots 80 and 81 keep the "\n\n" layout.
                    HD9008.Globals.StringaTesto[80] = "The change of this parameter can affect the RH measure.\n\nContinue?";
                    HD9008.Globals.StringaTesto[81] = "This command resets the factory settings\n\nContinue with this operation?";
                    HD9008.Globals.StringaTesto[82] = "NEW INSTRUMENT";
                    HD9008.Globals.StringaTesto[83] = "Set Values";
                    HD9008.Globals.StringaTesto[84] = "Model";
                    HD9008.Globals.StringaTesto[85] = "SN";
                    HD9008.Globals.StringaTesto[86] = "FW Ver.";
                    HD9008.Globals.StringaTesto[87] = "FW Date";
                    HD9008.Globals.StringaTesto[88] = "Factory Cal.";
                    HD9008.Globals.StringaTesto[89] = "User Cal.";
                    HD9008.Globals.StringaTesto[90] = "Delete Events Log";
                    HD9008.Globals.StringaTesto[91] = "Events LOG";
                    HD9008.Globals.StringaTesto[92] = "75% RH Calibration";
                    HD9008.Globals.StringaTesto[93] = "33% RH Calibration";
                    HD9008.Globals.StringaTesto[94] = "Calibration";
                    HD9008.Globals.StringaTesto[95] = "WORK MEMORY";
                    HD9008.Globals.StringaTesto[96] = "FACTORY MEMORY";

                    HD9008.Globals.StringaTesto[97] = "Connection to the transmitter";
                    HD9008.Globals.StringaTesto[98] = "Select the serial port for the transmitter connection";
                    // Slots 99 and 100 are "Help" and "About".
                    HD9008.Globals.StringaTesto[99] = "Help";
                    HD9008.Globals.StringaTesto[100] = "About";
                    HD9008.Globals.StringaTesto[101] = "Manual";
                    HD9008.Globals.StringaTesto[102] = "License";
                    // The description has the same 32 segments as the English case.
                    HD9008.Globals.StringaTesto[103] = "Application software for Relative Humidity, Dew Point and"
                                                   + System.Environment.NewLine + "Temperature transmitters, with current or voltage analog output."
                                                   + System.Environment.NewLine + "Suitable for the following models:"
                                                   + System.Environment.NewLine + ""
                                                   + System.Environment.NewLine + "HD4801T:   4-20mA, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T:   4-20mA, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T:   4-20mA, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T:   4-20mA, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET:  4-20mA, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET:  4-20mA, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET:  4-20mA, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V01T:  0-10 V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V07T:  0-10 V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V17T:  0-10 V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V77T:  0-10 V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD48V01ET: 0-10 V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V07ET: 0-10 V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD48V17ET: 0-10 V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4801T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4807T(220VAC):  4-20mA,0-20mA,0-10V, Active, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4817T(220VAC):  4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4877T(220VAC):  4-20mA,0-20mA,0-10V, Active, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4801ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4807ET(220VAC): 4-20mA,0-20mA,0-10V, Active, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4817ET(220VAC): 4-20mA,0-20mA,0-10V, Active, RH and Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4901T:   4-20mA, Passive, RH (Temperature from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4907T:   4-20mA, Passive, Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4917T:   4-20mA, Passive, RH and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4977T:   4-20mA, Passive, DP and Temperature (from -20 to 80°C)"
                                                   + System.Environment.NewLine + "HD4901ET:  4-20mA, Passive, RH (Temperature from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4907ET:  4-20mA, Passive, Temperature (from -40 to 150°C)"
                                                   + System.Environment.NewLine + "HD4917ET:  4-20mA, Passive, RH and Temperature (from -40 to 150°C)";
                    // Slot 104 repeats slot 102.
                    HD9008.Globals.StringaTesto[104] = "License";
                    HD9008.Globals.StringaTesto[105] = "Exit";
                    HD9008.Globals.StringaTesto[106] = "Help HD4817CAL";

                    HD9008.Globals.StringaTesto[107] = "Temperature at 4 mA";
                    HD9008.Globals.StringaTesto[108] = "Temperature at 20 mA";
                    HD9008.Globals.StringaTesto[109] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[110] = "Temperature at 1 V";
                    HD9008.Globals.StringaTesto[111] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[112] = "Temperature at 10 V";
                    HD9008.Globals.StringaTesto[113] = "T @ 4 mA";
                    HD9008.Globals.StringaTesto[114] = "T @ 20 mA";
                    HD9008.Globals.StringaTesto[115] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[116] = "T @ 1 V";
                    HD9008.Globals.StringaTesto[117] = "T @ 0 V";
                    HD9008.Globals.StringaTesto[118] = "T @ 10 V";
                    HD9008.Globals.StringaTesto[119] = "Information about";
                    HD9008.Globals.StringaTesto[120] = "Version";
                    // Slot 121 keeps the 25°C minimum and a bare "\n".
                    HD9008.Globals.StringaTesto[121] = "The values are not correct.\nMinimum interval 25°C";

                    HD9008.Globals.StringaTesto[122] = "2 V";
                    HD9008.Globals.StringaTesto[123] = "10 V";
                    // Slots 124 and 125 end with a trailing space, as in ENG.
                    HD9008.Globals.StringaTesto[124] = "0-10 V RH Calibration ";
                    HD9008.Globals.StringaTesto[125] = "0-10 V Temperature Calibration ";
                    HD9008.Globals.StringaTesto[126] = "4-20 mA Calibration";
                    HD9008.Globals.StringaTesto[127] = "0-1 V Calibration";
                    HD9008.Globals.StringaTesto[128] = "0-10 V Calibration";
                    HD9008.Globals.StringaTesto[129] = "Display";
                    HD9008.Globals.StringaTesto[130] = "Dew Point Mapping";
                    HD9008.Globals.StringaTesto[131] = "Dew Point at 4 mA";
                    HD9008.Globals.StringaTesto[132] = "Dew Point at 20 mA";
                    HD9008.Globals.StringaTesto[133] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[134] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[135] = "DP @ 4 mA";
                    HD9008.Globals.StringaTesto[136] = "DP @ 20 mA";
                    HD9008.Globals.StringaTesto[137] = "DP @ 0 V";
                    HD9008.Globals.StringaTesto[138] = "DP @ 10 V";
                    HD9008.Globals.StringaTesto[139] = "Mapped Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[140] = "Mapped Dew Point at 20mA";
                    HD9008.Globals.StringaTesto[141] = "Dew Point at 4mA";
                    HD9008.Globals.StringaTesto[142] = "Dew Point at 20mA";
                    HD9008.Globals.StringaTesto[143] = "DP Dew Point";
                    HD9008.Globals.StringaTesto[144] = "cal Temperature 4mA";
                    HD9008.Globals.StringaTesto[145] = "cal Temperature 20mA";
                    HD9008.Globals.StringaTesto[146] = "cal Relative Humidity 4mA";
                    HD9008.Globals.StringaTesto[147] = "cal Relative Humidity 20mA";
                    HD9008.Globals.StringaTesto[148] = "Temperature at 4mA";
                    HD9008.Globals.StringaTesto[149] = "Temperature at 20mA";
                    HD9008.Globals.StringaTesto[150] = "Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[151] = "Dew Point at 10 V";
                    HD9008.Globals.StringaTesto[152] = "cal Temperature 200mV";
                    HD9008.Globals.StringaTesto[153] = "cal Temperature 1V";
                    HD9008.Globals.StringaTesto[154] = "cal Relative Humidity 200mV";
                    HD9008.Globals.StringaTesto[155] = "cal Relative Humidity 1V";
                    HD9008.Globals.StringaTesto[156] = "Temperature at 0V";
                    HD9008.Globals.StringaTesto[157] = "Temperature at 1V";
                    HD9008.Globals.StringaTesto[158] = "Dew Point at 0V";
                    HD9008.Globals.StringaTesto[159] = "Dew Point at 10V";
                    HD9008.Globals.StringaTesto[160] = "cal Temperature 2 V";
                    HD9008.Globals.StringaTesto[161] = "cal Temperature 10 V";
                    HD9008.Globals.StringaTesto[162] = "cal Relative Humidity 2 V";
                    HD9008.Globals.StringaTesto[163] = "cal Relative Humidity 10 V";
                    HD9008.Globals.StringaTesto[164] = "Temperature at 0 V";
                    HD9008.Globals.StringaTesto[165] = "Temperature at 10 V";
                    HD9008.Globals.StringaTesto[166] = "Saved Temperature value @ 0 V ";
                    HD9008.Globals.StringaTesto[167] = "Saved Temperature value @ 1 V ";
                    HD9008.Globals.StringaTesto[168] = "Saved Temperature value @ 10 V ";
                    HD9008.Globals.StringaTesto[169] = "Mapped Dew Point at 0 V";
                    HD9008.Globals.StringaTesto[170] = "Mapped Dew Point at 10 V";
                    // Slots 171 to 182 follow the shared offset layout.
                    HD9008.Globals.StringaTesto[171] = "Saved calibration 4mA T";
                    HD9008.Globals.StringaTesto[172] = "Saved calibration 200mV T";
                    HD9008.Globals.StringaTesto[173] = "Saved calibration 2V T";
                    HD9008.Globals.StringaTesto[174] = "Saved calibration 20mA T";
                    HD9008.Globals.StringaTesto[175] = "Saved calibration 1V T";
                    HD9008.Globals.StringaTesto[176] = "Saved calibration 10V T";
                    HD9008.Globals.StringaTesto[177] = "Saved calibration 4mA RH";
                    HD9008.Globals.StringaTesto[178] = "Saved calibration 200mV RH";
                    HD9008.Globals.StringaTesto[179] = "Saved calibration 2V RH";
                    HD9008.Globals.StringaTesto[180] = "Saved calibration 20mA RH";
                    HD9008.Globals.StringaTesto[181] = "Saved calibration 1V RH";
                    HD9008.Globals.StringaTesto[182] = "Saved calibration 10V RH";

                    HD9008.Globals.StringaTesto[183] = "CALIBRATION ENABLE";
                    HD9008.Globals.StringaTesto[184] = "CALIBRATION EXIT";

                    // Slot 185 keeps the trailing space.
                    HD9008.Globals.StringaTesto[185] = "Port: ";

                    HD9008.Globals.StringaTesto[186] = "PAUSE";
                    // Slot 187 reads "set RANGE".
                    HD9008.Globals.StringaTesto[187] = "set RANGE";
                    HD9008.Globals.StringaTesto[188] = "RH";
                    HD9008.Globals.StringaTesto[189] = "Read Work Memory";
                    HD9008.Globals.StringaTesto[190] = "Read Factory Memory";
                    HD9008.Globals.StringaTesto[191] = "Compare";
                    HD9008.Globals.StringaTesto[192] = "Reload Work Memory";
                    // This break ends the last case; after it the switch ends with no default
                    // branch.
                    break;
            }
        }
    }
}
