#!/usr/bin/env python3
# STAND-IN (publisher's archive server, part 1): builds, into OUTDIR, archivioeurojackpot.mdb (a
# SQLite database read by the Jet stand-in stubs/OleDb.vb, table Estrazioni with the columns of
# DataSet1's Estrazioni table, filled from stubs/estrazioni.csv), archivio.zip holding it, and
# release.txt (a version line and the text formPopup shows for it).
# Usage: build-archive.py OUTDIR [RELEASE_VERSION [RELEASE_TEXT]]
import csv, os, sqlite3, sys, zipfile

out = sys.argv[1]
version = sys.argv[2] if len(sys.argv) > 2 else "1.3.0.0"
text = sys.argv[3] if len(sys.argv) > 3 else "Nuova versione " + version + " disponibile"
here = os.path.dirname(os.path.abspath(__file__))

with open(os.path.join(here, "estrazioni.csv")) as f:
    rows = list(csv.reader((l for l in f if not l.startswith("#")), delimiter=";"))
cols, draws = rows[0], rows[1:]

def sqltype(c):
    if c == "Data": return "DATETIME"
    if c in ("Valuta", "jackpot"): return "TEXT"
    if c.startswith("Quota"): return "DOUBLE"  # Mono.Data.Sqlite reads REAL as Single
    return "INTEGER"

os.makedirs(out, exist_ok=True)
mdb = os.path.join(out, "archivioeurojackpot.mdb")
if os.path.exists(mdb): os.remove(mdb)
db = sqlite3.connect(mdb)
db.execute("CREATE TABLE Estrazioni (%s)" % ", ".join("%s %s" % (c, sqltype(c)) for c in cols))
for d in draws:
    d[1] += " 00:00:00"
    db.execute("INSERT INTO Estrazioni VALUES (%s)" % ",".join("?" * len(cols)), d)
db.commit()
db.close()

with zipfile.ZipFile(os.path.join(out, "archivio.zip"), "w", zipfile.ZIP_DEFLATED) as z:
    z.write(mdb, "archivioeurojackpot.mdb")
with open(os.path.join(out, "release.txt"), "w", newline="\r\n") as f:
    f.write(version + "\n" + text + "\n")
