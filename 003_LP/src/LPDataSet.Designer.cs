namespace LP {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class LPDataSet : global::System.Data.DataSet {
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class AnsprechpartnerRow : global::System.Data.DataRow {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameNull() {
                return this.IsNull(this.tableAnsprechpartner.NameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameNull() {
                this[this.tableAnsprechpartner.NameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsVornameNull() {
                return this.IsNull(this.tableAnsprechpartner.VornameColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetVornameNull() {
                this[this.tableAnsprechpartner.VornameColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableAnsprechpartner.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableAnsprechpartner.TelColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsEMailNull() {
                return this.IsNull(this.tableAnsprechpartner.EMailColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetEMailNull() {
                this[this.tableAnsprechpartner.EMailColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableAnsprechpartner.Erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableAnsprechpartner.Erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableAnsprechpartner.Mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableAnsprechpartner.Mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableAnsprechpartner.MutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableAnsprechpartner.MutiererColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableAnsprechpartner.AktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableAnsprechpartner.AktivColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class BerufRow : global::System.Data.DataRow {
            
            private BerufDataTable tableBeruf;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal BerufRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableBeruf = ((BerufDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Berufnr {
                get {
                    return ((long)(this[this.tableBeruf.BerufnrColumn]));
                }
                set {
                    this[this.tableBeruf.BerufnrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bezeichnung {
                get {
                    try {
                        return ((string)(this[this.tableBeruf.BezeichnungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.BezeichnungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Beschreibung {
                get {
                    try {
                        return ((string)(this[this.tableBeruf.BeschreibungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Beschreibung in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.BeschreibungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableBeruf.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.AktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableBeruf.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.Erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableBeruf.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.Mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableBeruf.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Beruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableBeruf.MutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBezeichnungNull() {
                return this.IsNull(this.tableBeruf.BezeichnungColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBezeichnungNull() {
                this[this.tableBeruf.BezeichnungColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBeschreibungNull() {
                return this.IsNull(this.tableBeruf.BeschreibungColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBeschreibungNull() {
                this[this.tableBeruf.BeschreibungColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableBeruf.AktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableBeruf.AktivColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableBeruf.Erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableBeruf.Erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableBeruf.Mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableBeruf.Mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableBeruf.MutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableBeruf.MutiererColumn] = global::System.Convert.DBNull;
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class FirmaRow : global::System.Data.DataRow {
            
            private FirmaDataTable tableFirma;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal FirmaRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableFirma = ((FirmaDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long FirmaNr {
                get {
                    return ((long)(this[this.tableFirma.FirmaNrColumn]));
                }
                set {
                    this[this.tableFirma.FirmaNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string NameZ1 {
                get {
                    try {
                        return ((string)(this[this.tableFirma.NameZ1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte NameZ1 in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.NameZ1Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string NameZ2 {
                get {
                    try {
                        return ((string)(this[this.tableFirma.NameZ2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte NameZ2 in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.NameZ2Column] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Strasse {
                get {
                    try {
                        return ((string)(this[this.tableFirma.StrasseColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.StrasseColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PLZ {
                get {
                    try {
                        return ((string)(this[this.tableFirma.PLZColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.PLZColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Ort {
                get {
                    try {
                        return ((string)(this[this.tableFirma.OrtColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.OrtColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Tel {
                get {
                    try {
                        return ((string)(this[this.tableFirma.TelColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Tel in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.TelColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Fax {
                get {
                    try {
                        return ((string)(this[this.tableFirma.FaxColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Fax in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.FaxColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Web {
                get {
                    try {
                        return ((string)(this[this.tableFirma.WebColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Web in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.WebColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string EMail {
                get {
                    try {
                        return ((string)(this[this.tableFirma.EMailColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte EMail in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.EMailColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bemerkung {
                get {
                    try {
                        return ((string)(this[this.tableFirma.BemerkungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.BemerkungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableFirma.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.Erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableFirma.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.Mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableFirma.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.MutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableFirma.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Firma ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirma.AktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameZ1Null() {
                return this.IsNull(this.tableFirma.NameZ1Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameZ1Null() {
                this[this.tableFirma.NameZ1Column] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNameZ2Null() {
                return this.IsNull(this.tableFirma.NameZ2Column);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNameZ2Null() {
                this[this.tableFirma.NameZ2Column] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStrasseNull() {
                return this.IsNull(this.tableFirma.StrasseColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStrasseNull() {
                this[this.tableFirma.StrasseColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPLZNull() {
                return this.IsNull(this.tableFirma.PLZColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPLZNull() {
                this[this.tableFirma.PLZColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsOrtNull() {
                return this.IsNull(this.tableFirma.OrtColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetOrtNull() {
                this[this.tableFirma.OrtColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelNull() {
                return this.IsNull(this.tableFirma.TelColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelNull() {
                this[this.tableFirma.TelColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsFaxNull() {
                return this.IsNull(this.tableFirma.FaxColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetFaxNull() {
                this[this.tableFirma.FaxColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsWebNull() {
                return this.IsNull(this.tableFirma.WebColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetWebNull() {
                this[this.tableFirma.WebColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsEMailNull() {
                return this.IsNull(this.tableFirma.EMailColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetEMailNull() {
                this[this.tableFirma.EMailColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBemerkungNull() {
                return this.IsNull(this.tableFirma.BemerkungColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBemerkungNull() {
                this[this.tableFirma.BemerkungColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableFirma.Erstellt_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableFirma.Erstellt_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableFirma.Mutiert_amColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableFirma.Mutiert_amColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableFirma.MutiererColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableFirma.MutiererColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableFirma.AktivColumn);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableFirma.AktivColumn] = global::System.Convert.DBNull;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public AnsprechpartnerRow[] GetAnsprechpartnerRows() {
                if ((this.Table.ChildRelations["FK_Ansprechpartner_0"] == null)) {
                    return new AnsprechpartnerRow[0];
                }
                else {
                    return ((AnsprechpartnerRow[])(base.GetChildRows(this.Table.ChildRelations["FK_Ansprechpartner_0"])));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public FirmaBerufRow[] GetFirmaBerufRows() {
                if ((this.Table.ChildRelations["Firma_FirmaBeruf"] == null)) {
                    return new FirmaBerufRow[0];
                }
                else {
                    return ((FirmaBerufRow[])(base.GetChildRows(this.Table.ChildRelations["Firma_FirmaBeruf"])));
                }
            }
        }
        
        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class FirmaBerufRow : global::System.Data.DataRow {
            
            private FirmaBerufDataTable tableFirmaBeruf;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal FirmaBerufRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableFirmaBeruf = ((FirmaBerufDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long FirmaBerufNr {
                get {
                    return ((long)(this[this.tableFirmaBeruf.FirmaBerufNrColumn]));
                }
                set {
                    this[this.tableFirmaBeruf.FirmaBerufNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long FirmaNr {
                get {
                    try {
                        return ((long)(this[this.tableFirmaBeruf.FirmaNrColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte FirmaNr in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.FirmaNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Berufnr {
                get {
                    try {
                        return ((long)(this[this.tableFirmaBeruf.BerufnrColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Berufnr in Tabelle FirmaBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableFirmaBeruf.BerufnrColumn] = value;
                }
            }
        }
    }
}
