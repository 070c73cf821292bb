#!/usr/bin/env bash
# Stand-in for the time-and-attendance program (the host) that this export reads from. For the
# folder it is given it does what the host's install and its pay-period extraction do:
# - writes the current user's DataPath registry value (Mono keeps HKCU in ~/.mono/registry),
# - lays out the data folder: the root valsaRix.mdb, ExportDef/, and one folder per company with a
#   folder per extracted pay period, each holding a ValsaRix.mdb.
# Each .mdb is a SQLite file (see stubs/OleDb) made from stubs/schema.sql, with sample rows.
# Usage: stubs/host.sh FOLDER
set -euo pipefail
[ $# -eq 1 ] || { echo "usage: $0 FOLDER" >&2; exit 2; }
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$1"
data=$(cd "$1" && pwd)/

key="$HOME/.mono/registry/CurrentUser/software/zalvarex corporation/time and attendance iv/datapath"
mkdir -p "$key"
printf '<values><value name="0" type="string">%s</value></values>\n' "$data" > "$key/values.xml"

database() {  # database FILE SQL: a new database from the schema, then the rows in SQL
    rm -f "$1"
    { cat "$here/schema.sql"; printf '%s\n' "$2"; } | sqlite3 "$1"
}

mkdir -p "${data}ExportDef"
# The first company has extracted pay periods; the second has none.
database "${data}valsaRix.mdb" "
INSERT INTO tblCompany VALUES (1, 'Acme Tools', 'Bi-Weekly');
INSERT INTO tblCompany VALUES (2, 'Birch Bakery', 'Weekly');"

period() {  # period NAME TOTALS: one pay period of Acme Tools; totals are minutes
    mkdir -p "${data}Acme Tools/$1"
    database "${data}Acme Tools/$1/ValsaRix.mdb" "
INSERT INTO tblCompany VALUES (1, 'Acme Tools', 'Bi-Weekly');
INSERT INTO tblDepartment VALUES (1, 'Production', 1, 0), (2, 'Office', 2, 0);
INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, AltID, ptrCompany, ptrDepartment, Active, Deleted)
    VALUES (1, 101, 'Ann Archer', 'E1001', 1, 1, 1, 0),
           (2, 102, 'Ben Bell', 'E1002', 1, 2, 1, 0),
           (3, 103, 'Cy Cole', 'E1003', 1, 2, 1, 0);
$2"
}
# ptrProfile, ClockedTotal, RegularTotal, HolTotal, VacTotal, SickTotal, PTOTotal, JuryTotal,
# BereavementTotal, OT1, OT2, OT3
period "11-17-2026 to 11-30-2026" "
INSERT INTO tblTotals VALUES (1, 4200, 4200, 0, 0, 0, 0, 0, 0, 0, 0, 0);"
period "12-01-2026 to 12-14-2026" "
INSERT INTO tblTotals VALUES (1, 4800, 4800, 480, 0, 0, 0, 0, 0, 135, 0, 0),
                             (2, 2500, 400, 0, 600, 100, 0, 0, 0, 0, 0, 0),
                             (3, 0, 0, 0, 0, 0, 240, 480, 960, 0, 90, 45);"
echo "host data laid out in $data"
