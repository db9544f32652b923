namespace LP {
    using System;

    public partial class LPDataSet : global::System.Data.DataSet {

        public partial class SchulhausRow : global::System.Data.DataRow {

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableSchulhaus.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.AktivColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableSchulhaus.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.Erstellt_amColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableSchulhaus.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.Mutiert_amColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableSchulhaus.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Schulhaus ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchulhaus.MutiererColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBezeichnungNull() {
                return this.IsNull(this.tableSchulhaus.BezeichnungColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBezeichnungNull() {
                this[this.tableSchulhaus.BezeichnungColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsStrasseNull() {
                return this.IsNull(this.tableSchulhaus.StrasseColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetStrasseNull() {
                this[this.tableSchulhaus.StrasseColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsPLZNull() {
                return this.IsNull(this.tableSchulhaus.PLZColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetPLZNull() {
                this[this.tableSchulhaus.PLZColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsOrtNull() {
                return this.IsNull(this.tableSchulhaus.OrtColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetOrtNull() {
                this[this.tableSchulhaus.OrtColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsTelefonNull() {
                return this.IsNull(this.tableSchulhaus.TelefonColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetTelefonNull() {
                this[this.tableSchulhaus.TelefonColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableSchulhaus.AktivColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetAktivNull() {
                this[this.tableSchulhaus.AktivColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableSchulhaus.Erstellt_amColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetErstellt_amNull() {
                this[this.tableSchulhaus.Erstellt_amColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableSchulhaus.Mutiert_amColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiert_amNull() {
                this[this.tableSchulhaus.Mutiert_amColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableSchulhaus.MutiererColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetMutiererNull() {
                this[this.tableSchulhaus.MutiererColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class spaltenRow : global::System.Data.DataRow {

            private spaltenDataTable tablespalten;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal spaltenRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablespalten = ((spaltenDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long eintragnr {
                get {
                    return ((long)(this[this.tablespalten.eintragnrColumn]));
                }
                set {
                    this[this.tablespalten.eintragnrColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string tabelle {
                get {
                    try {
                        return ((string)(this[this.tablespalten.tabelleColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte tabelle in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.tabelleColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string tabellenspalte {
                get {
                    try {
                        return ((string)(this[this.tablespalten.tabellenspalteColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte tabellenspalte in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.tabellenspalteColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string spalte {
                get {
                    try {
                        return ((string)(this[this.tablespalten.spalteColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte spalte in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.spalteColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool _Readonly {
                get {
                    return ((bool)(this[this.tablespalten.ReadonlyColumn]));
                }
                set {
                    this[this.tablespalten.ReadonlyColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool alsHacken {
                get {
                    return ((bool)(this[this.tablespalten.alsHackenColumn]));
                }
                set {
                    this[this.tablespalten.alsHackenColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Breite {
                get {
                    try {
                        return ((long)(this[this.tablespalten.BreiteColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Breite in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.BreiteColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Reihenfolge {
                get {
                    try {
                        return ((long)(this[this.tablespalten.ReihenfolgeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Reihenfolge in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.ReihenfolgeColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string tiptext {
                get {
                    try {
                        return ((string)(this[this.tablespalten.tiptextColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte tiptext in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.tiptextColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool aktiv {
                get {
                    return ((bool)(this[this.tablespalten.aktivColumn]));
                }
                set {
                    this[this.tablespalten.aktivColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablespalten.erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte erstellt_am in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.erstellt_amColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tablespalten.mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mutiert_am in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.mutiert_amColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long mutierer {
                get {
                    try {
                        return ((long)(this[this.tablespalten.mutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mutierer in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.mutiererColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long mandantnr {
                get {
                    try {
                        return ((long)(this[this.tablespalten.mandantnrColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte mandantnr in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.mandantnrColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string NumberFormat {
                get {
                    try {
                        return ((string)(this[this.tablespalten.NumberFormatColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte NumberFormat in Tabelle spalten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablespalten.NumberFormatColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IstabelleNull() {
                return this.IsNull(this.tablespalten.tabelleColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SettabelleNull() {
                this[this.tablespalten.tabelleColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IstabellenspalteNull() {
                return this.IsNull(this.tablespalten.tabellenspalteColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SettabellenspalteNull() {
                this[this.tablespalten.tabellenspalteColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsspalteNull() {
                return this.IsNull(this.tablespalten.spalteColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetspalteNull() {
                this[this.tablespalten.spalteColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBreiteNull() {
                return this.IsNull(this.tablespalten.BreiteColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetBreiteNull() {
                this[this.tablespalten.BreiteColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsReihenfolgeNull() {
                return this.IsNull(this.tablespalten.ReihenfolgeColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetReihenfolgeNull() {
                this[this.tablespalten.ReihenfolgeColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IstiptextNull() {
                return this.IsNull(this.tablespalten.tiptextColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SettiptextNull() {
                this[this.tablespalten.tiptextColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Iserstellt_amNull() {
                return this.IsNull(this.tablespalten.erstellt_amColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void Seterstellt_amNull() {
                this[this.tablespalten.erstellt_amColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Ismutiert_amNull() {
                return this.IsNull(this.tablespalten.mutiert_amColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void Setmutiert_amNull() {
                this[this.tablespalten.mutiert_amColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsmutiererNull() {
                return this.IsNull(this.tablespalten.mutiererColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetmutiererNull() {
                this[this.tablespalten.mutiererColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsmandantnrNull() {
                return this.IsNull(this.tablespalten.mandantnrColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetmandantnrNull() {
                this[this.tablespalten.mandantnrColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsNumberFormatNull() {
                return this.IsNull(this.tablespalten.NumberFormatColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetNumberFormatNull() {
                this[this.tablespalten.NumberFormatColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class sysdiagramsRow : global::System.Data.DataRow {

            private sysdiagramsDataTable tablesysdiagrams;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal sysdiagramsRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tablesysdiagrams = ((sysdiagramsDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string name {
                get {
                    return ((string)(this[this.tablesysdiagrams.nameColumn]));
                }
                set {
                    this[this.tablesysdiagrams.nameColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long principal_id {
                get {
                    return ((long)(this[this.tablesysdiagrams.principal_idColumn]));
                }
                set {
                    this[this.tablesysdiagrams.principal_idColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long diagram_id {
                get {
                    return ((long)(this[this.tablesysdiagrams.diagram_idColumn]));
                }
                set {
                    this[this.tablesysdiagrams.diagram_idColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long version {
                get {
                    try {
                        return ((long)(this[this.tablesysdiagrams.versionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte version in Tabelle sysdiagrams ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablesysdiagrams.versionColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public byte[] definition {
                get {
                    try {
                        return ((byte[])(this[this.tablesysdiagrams.definitionColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte definition in Tabelle sysdiagrams ist DBNull.", e);
                    }
                }
                set {
                    this[this.tablesysdiagrams.definitionColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsversionNull() {
                return this.IsNull(this.tablesysdiagrams.versionColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetversionNull() {
                this[this.tablesysdiagrams.versionColumn] = global::System.Convert.DBNull;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsdefinitionNull() {
                return this.IsNull(this.tablesysdiagrams.definitionColumn);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public void SetdefinitionNull() {
                this[this.tablesysdiagrams.definitionColumn] = global::System.Convert.DBNull;
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public partial class ZeitenRow : global::System.Data.DataRow {
            
            private ZeitenDataTable tableZeiten;
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal ZeitenRow(global::System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableZeiten = ((ZeitenDataTable)(this.Table));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long ZeitNr {
                get {
                    return ((long)(this[this.tableZeiten.ZeitNrColumn]));
                }
                set {
                    this[this.tableZeiten.ZeitNrColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Bezeichnung {
                get {
                    try {
                        return ((string)(this[this.tableZeiten.BezeichnungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.BezeichnungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string Beschreibung {
                get {
                    try {
                        return ((string)(this[this.tableZeiten.BeschreibungColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Beschreibung in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.BeschreibungColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Reihenfolge {
                get {
                    try {
                        return ((long)(this[this.tableZeiten.ReihenfolgeColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Reihenfolge in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.ReihenfolgeColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableZeiten.AktivColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.AktivColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableZeiten.Erstellt_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.Erstellt_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((global::System.DateTime)(this[this.tableZeiten.Mutiert_amColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.Mutiert_amColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableZeiten.MutiererColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Zeiten ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableZeiten.MutiererColumn] = value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool IsBezeichnungNull() {
                return this.IsNull(this.tableZeiten.BezeichnungColumn);
            }
        }
    }
}
#pragma warning restore 1591
