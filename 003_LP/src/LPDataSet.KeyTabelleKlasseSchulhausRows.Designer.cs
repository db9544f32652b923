#pragma warning disable 1591

namespace LP {
    
    
    public partial class LPDataSet : global::System.Data.DataSet {
        
        
        public partial class FirmaBerufRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long AnsprechpartnerNr {
                get {
                    try {
                        return (long)(this[this.tableFirmaBeruf.AnsprechpartnerNrColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte AnsprechpartnerNr in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.AnsprechpartnerNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long ZeitNr {
                get {
                    try {
                        return (long)(this[this.tableFirmaBeruf.ZeitNrColumn]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte ZeitNr in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.ZeitNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bemerkung {
                get {
                    try {
                        return ((string)(this[this.tableFirmaBeruf.BemerkungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.BemerkungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableFirmaBeruf.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.AktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableFirmaBeruf.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.Erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableFirmaBeruf.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.Mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableFirmaBeruf.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.MutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Anzahl {
                get {
                    try {
                        return ((long)(this[this.tableFirmaBeruf.AnzahlColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.AnzahlColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public LPDataSet.FirmaRow FirmaRow {
                get {
                    return ((LPDataSet.FirmaRow)(this.GetParentRow(this.Table.ParentRelations["Firma_FirmaBeruf"])));
                }
                set {
                    this.SetParentRow(value, this.Table.ParentRelations["Firma_FirmaBeruf"]);
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFirmaNrNull() {
                return this.IsNull(this.tableFirmaBeruf.FirmaNrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFirmaNrNull() {
                this[this.tableFirmaBeruf.FirmaNrColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBerufnrNull() {
                return this.IsNull(this.tableFirmaBeruf.BerufnrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBerufnrNull() {
                this[this.tableFirmaBeruf.BerufnrColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAnsprechpartnerNrNull() {
                return this.IsNull(this.tableFirmaBeruf.AnsprechpartnerNrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAnsprechpartnerNrNull() {
                this[this.tableFirmaBeruf.AnsprechpartnerNrColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsZeitNrNull() {
                return this.IsNull(this.tableFirmaBeruf.ZeitNrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetZeitNrNull() {
                this[this.tableFirmaBeruf.ZeitNrColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBemerkungNull() {
                return this.IsNull(this.tableFirmaBeruf.BemerkungColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBemerkungNull() {
                this[this.tableFirmaBeruf.BemerkungColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableFirmaBeruf.AktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableFirmaBeruf.AktivColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableFirmaBeruf.Erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableFirmaBeruf.Erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableFirmaBeruf.Mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableFirmaBeruf.Mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableFirmaBeruf.MutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableFirmaBeruf.MutiererColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAnzahlNull() {
                return this.IsNull(this.tableFirmaBeruf.AnzahlColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAnzahlNull() {
                this[this.tableFirmaBeruf.AnzahlColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class key_tabelleRow : global::System.Data.DataRow {
            
            /// <summary>
            ///Represents strongly named DataRow class.
            ///</summary>
            private LPDataSet.key_tabelleDataTable tablekey_tabelle;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal key_tabelleRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablekey_tabelle = ((LPDataSet.key_tabelleDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long keynr {
                get {
                    return ((long)(this[this.tablekey_tabelle.keynrColumn]));
                }
                set {
                    this[this.tablekey_tabelle.keynrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string beschreibung {
                get {
                    return ((string)(this[this.tablekey_tabelle.beschreibungColumn]));
                }
                set {
                    this[this.tablekey_tabelle.beschreibungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long key_wert {
                get {
                    return ((long)(this[this.tablekey_tabelle.key_wertColumn]));
                }
                set {
                    this[this.tablekey_tabelle.key_wertColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long mandantnr {
                get {
                    try {
                        return ((long)(this[this.tablekey_tabelle.mandantnrColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mandantnr in Tabelle key_tabelle ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablekey_tabelle.mandantnrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool aktiv {
                get {
                    try {
                        return ((bool)(this[this.tablekey_tabelle.aktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte aktiv in Tabelle key_tabelle ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablekey_tabelle.aktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablekey_tabelle.erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte erstellt_am in Tabelle key_tabelle ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablekey_tabelle.erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablekey_tabelle.mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mutiert_am in Tabelle key_tabelle ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablekey_tabelle.mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long mutierer {
                get {
                    try {
                        return ((long)(this[this.tablekey_tabelle.mutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mutierer in Tabelle key_tabelle ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablekey_tabelle.mutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsmandantnrNull() {
                return this.IsNull(this.tablekey_tabelle.mandantnrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetmandantnrNull() {
                this[this.tablekey_tabelle.mandantnrColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsaktivNull() {
                return this.IsNull(this.tablekey_tabelle.aktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetaktivNull() {
                this[this.tablekey_tabelle.aktivColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Iserstellt_amNull() {
                return this.IsNull(this.tablekey_tabelle.erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void Seterstellt_amNull() {
                this[this.tablekey_tabelle.erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Ismutiert_amNull() {
                return this.IsNull(this.tablekey_tabelle.mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void Setmutiert_amNull() {
                this[this.tablekey_tabelle.mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsmutiererNull() {
                return this.IsNull(this.tablekey_tabelle.mutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetmutiererNull() {
                this[this.tablekey_tabelle.mutiererColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class KlasseRow : global::System.Data.DataRow {
            
            /// <summary>
            ///Represents strongly named DataRow class.
            ///</summary>
            private LPDataSet.KlasseDataTable tableKlasse;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal KlasseRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableKlasse = ((LPDataSet.KlasseDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long KlasseNr {
                get {
                    return ((long)(this[this.tableKlasse.KlasseNrColumn]));
                }
                set {
                    this[this.tableKlasse.KlasseNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long SchulhausNr {
                get {
                    try {
                        return ((long)(this[this.tableKlasse.SchulhausNrColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte SchulhausNr in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.SchulhausNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bezeichnung {
                get {
                    try {
                        return ((string)(this[this.tableKlasse.BezeichnungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.BezeichnungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableKlasse.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.AktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableKlasse.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.Erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableKlasse.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.Mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableKlasse.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Klasse ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableKlasse.MutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsSchulhausNrNull() {
                return this.IsNull(this.tableKlasse.SchulhausNrColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetSchulhausNrNull() {
                this[this.tableKlasse.SchulhausNrColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBezeichnungNull() {
                return this.IsNull(this.tableKlasse.BezeichnungColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBezeichnungNull() {
                this[this.tableKlasse.BezeichnungColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableKlasse.AktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableKlasse.AktivColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableKlasse.Erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableKlasse.Erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableKlasse.Mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableKlasse.Mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableKlasse.MutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableKlasse.MutiererColumn] = global::System.Convert.DBNull;
            }
        }
        
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class SchulhausRow : global::System.Data.DataRow {
            
            /// <summary>
            ///Represents strongly named DataRow class.
            ///</summary>
            private LPDataSet.SchulhausDataTable tableSchulhaus;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal SchulhausRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableSchulhaus = ((LPDataSet.SchulhausDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long SchulhausNr {
                get {
                    return ((long)(this[this.tableSchulhaus.SchulhausNrColumn]));
                }
                set {
                    this[this.tableSchulhaus.SchulhausNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bezeichnung {
                get {
                    try {
                        return ((string)(this[this.tableSchulhaus.BezeichnungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.BezeichnungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Strasse {
                get {
                    try {
                        return ((string)(this[this.tableSchulhaus.StrasseColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.StrasseColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long PLZ {
                get {
                    try {
                        return ((long)(this[this.tableSchulhaus.PLZColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.PLZColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Ort {
                get {
                    try {
                        return ((string)(this[this.tableSchulhaus.OrtColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.OrtColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Telefon {
                get {
                    try {
                        return ((string)(this[this.tableSchulhaus.TelefonColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Telefon in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.TelefonColumn] = value;
                }
            }
        }
    }
}

#pragma warning restore 1591
