namespace LP {
    using System;

    public partial class LPDataSet : System.Data.DataSet {

        public partial class ZeitenRow : System.Data.DataRow {

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBezeichnungNull() {
                this[this.tableZeiten.BezeichnungColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsBeschreibungNull() {
                return this.IsNull(this.tableZeiten.BeschreibungColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBeschreibungNull() {
                this[this.tableZeiten.BeschreibungColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsReihenfolgeNull() {
                return this.IsNull(this.tableZeiten.ReihenfolgeColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetReihenfolgeNull() {
                this[this.tableZeiten.ReihenfolgeColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsAktivNull() {
                return this.IsNull(this.tableZeiten.AktivColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAktivNull() {
                this[this.tableZeiten.AktivColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsErstellt_amNull() {
                return this.IsNull(this.tableZeiten.Erstellt_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetErstellt_amNull() {
                this[this.tableZeiten.Erstellt_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsMutiert_amNull() {
                return this.IsNull(this.tableZeiten.Mutiert_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiert_amNull() {
                this[this.tableZeiten.Mutiert_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public Boolean IsMutiererNull() {
                return this.IsNull(this.tableZeiten.MutiererColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiererNull() {
                this[this.tableZeiten.MutiererColumn] = System.Convert.DBNull;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class SchuelerRow : System.Data.DataRow {

            private SchuelerDataTable tableSchueler;

            [System.Diagnostics.DebuggerNonUserCode()]
            internal SchuelerRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableSchueler = ((SchuelerDataTable)(this.Table));
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long SchuelerNr {
                get {
                    return ((long)(this[this.tableSchueler.SchuelerNrColumn]));
                }
                set {
                    this[this.tableSchueler.SchuelerNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long KlasseNr {
                get {
                    try {
                        return ((long)(this[this.tableSchueler.KlasseNrColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte KlasseNr in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.KlasseNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string Name {
                get {
                    try {
                        return ((string)(this[this.tableSchueler.NameColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.NameColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string Vorname {
                get {
                    try {
                        return ((string)(this[this.tableSchueler.VornameColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Vorname in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.VornameColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string Bemerkung {
                get {
                    try {
                        return ((string)(this[this.tableSchueler.BemerkungColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.BemerkungColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableSchueler.AktivColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.AktivColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableSchueler.Erstellt_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.Erstellt_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableSchueler.Mutiert_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.Mutiert_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableSchueler.MutiererColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Schueler ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchueler.MutiererColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsKlasseNrNull() {
                return this.IsNull(this.tableSchueler.KlasseNrColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetKlasseNrNull() {
                this[this.tableSchueler.KlasseNrColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsNameNull() {
                return this.IsNull(this.tableSchueler.NameColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetNameNull() {
                this[this.tableSchueler.NameColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsVornameNull() {
                return this.IsNull(this.tableSchueler.VornameColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetVornameNull() {
                this[this.tableSchueler.VornameColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsBemerkungNull() {
                return this.IsNull(this.tableSchueler.BemerkungColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBemerkungNull() {
                this[this.tableSchueler.BemerkungColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableSchueler.AktivColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAktivNull() {
                this[this.tableSchueler.AktivColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableSchueler.Erstellt_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetErstellt_amNull() {
                this[this.tableSchueler.Erstellt_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableSchueler.Mutiert_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiert_amNull() {
                this[this.tableSchueler.Mutiert_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableSchueler.MutiererColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiererNull() {
                this[this.tableSchueler.MutiererColumn] = System.Convert.DBNull;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class SchuelerBerufRow : System.Data.DataRow {

            private SchuelerBerufDataTable tableSchuelerBeruf;

            [System.Diagnostics.DebuggerNonUserCode()]
            internal SchuelerBerufRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableSchuelerBeruf = ((SchuelerBerufDataTable)(this.Table));
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long SchuelerBerufNr {
                get {
                    return ((long)(this[this.tableSchuelerBeruf.SchuelerBerufNrColumn]));
                }
                set {
                    this[this.tableSchuelerBeruf.SchuelerBerufNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long SchuelerNr {
                get {
                    try {
                        return ((long)(this[this.tableSchuelerBeruf.SchuelerNrColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte SchuelerNr in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.SchuelerNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long BerufNr {
                get {
                    try {
                        return ((long)(this[this.tableSchuelerBeruf.BerufNrColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte BerufNr in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.BerufNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string Bemerkung {
                get {
                    try {
                        return ((string)(this[this.tableSchuelerBeruf.BemerkungColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.BemerkungColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableSchuelerBeruf.AktivColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.AktivColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableSchuelerBeruf.Erstellt_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.Erstellt_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableSchuelerBeruf.Mutiert_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.Mutiert_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableSchuelerBeruf.MutiererColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.MutiererColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long Prioritaet {
                get {
                    try {
                        return ((long)(this[this.tableSchuelerBeruf.PrioritaetColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Prioritaet in Tabelle SchuelerBeruf ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableSchuelerBeruf.PrioritaetColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsSchuelerNrNull() {
                return this.IsNull(this.tableSchuelerBeruf.SchuelerNrColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetSchuelerNrNull() {
                this[this.tableSchuelerBeruf.SchuelerNrColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsBerufNrNull() {
                return this.IsNull(this.tableSchuelerBeruf.BerufNrColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBerufNrNull() {
                this[this.tableSchuelerBeruf.BerufNrColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsBemerkungNull() {
                return this.IsNull(this.tableSchuelerBeruf.BemerkungColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBemerkungNull() {
                this[this.tableSchuelerBeruf.BemerkungColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableSchuelerBeruf.AktivColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAktivNull() {
                this[this.tableSchuelerBeruf.AktivColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableSchuelerBeruf.Erstellt_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetErstellt_amNull() {
                this[this.tableSchuelerBeruf.Erstellt_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableSchuelerBeruf.Mutiert_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiert_amNull() {
                this[this.tableSchuelerBeruf.Mutiert_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableSchuelerBeruf.MutiererColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiererNull() {
                this[this.tableSchuelerBeruf.MutiererColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsPrioritaetNull() {
                return this.IsNull(this.tableSchuelerBeruf.PrioritaetColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetPrioritaetNull() {
                this[this.tableSchuelerBeruf.PrioritaetColumn] = System.Convert.DBNull;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")]
        public class ReportRow : System.Data.DataRow {

            private ReportDataTable tableReport;

            [System.Diagnostics.DebuggerNonUserCode()]
            internal ReportRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableReport = ((ReportDataTable)(this.Table));
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long ReportNr {
                get {
                    return ((long)(this[this.tableReport.ReportNrColumn]));
                }
                set {
                    this[this.tableReport.ReportNrColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string Bezeichnung {
                get {
                    try {
                        return ((string)(this[this.tableReport.BezeichnungColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Bezeichnung in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.BezeichnungColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool Aktiv {
                get {
                    try {
                        return ((bool)(this[this.tableReport.AktivColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Aktiv in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.AktivColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Erstellt_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableReport.Erstellt_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Erstellt_am in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.Erstellt_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public System.DateTime Mutiert_am {
                get {
                    try {
                        return ((System.DateTime)(this[this.tableReport.Mutiert_amColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutiert_am in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.Mutiert_amColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public long Mutierer {
                get {
                    try {
                        return ((long)(this[this.tableReport.MutiererColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte Mutierer in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.MutiererColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public string SQL_Statement {
                get {
                    try {
                        return ((string)(this[this.tableReport.SQL_StatementColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("Der Wert für Spalte SQL_Statement in Tabelle Report ist DBNull.", e);
                    }
                }
                set {
                    this[this.tableReport.SQL_StatementColumn] = value;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsBezeichnungNull() {
                return this.IsNull(this.tableReport.BezeichnungColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetBezeichnungNull() {
                this[this.tableReport.BezeichnungColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsAktivNull() {
                return this.IsNull(this.tableReport.AktivColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetAktivNull() {
                this[this.tableReport.AktivColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsErstellt_amNull() {
                return this.IsNull(this.tableReport.Erstellt_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetErstellt_amNull() {
                this[this.tableReport.Erstellt_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiert_amNull() {
                return this.IsNull(this.tableReport.Mutiert_amColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiert_amNull() {
                this[this.tableReport.Mutiert_amColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsMutiererNull() {
                return this.IsNull(this.tableReport.MutiererColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetMutiererNull() {
                this[this.tableReport.MutiererColumn] = System.Convert.DBNull;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public bool IsSQL_StatementNull() {
                return this.IsNull(this.tableReport.SQL_StatementColumn);
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            public void SetSQL_StatementNull() {
                this[this.tableReport.SQL_StatementColumn] = System.Convert.DBNull;
            }
        }
    }
}
#pragma warning restore 1591
