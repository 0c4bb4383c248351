#!/usr/bin/env bash
# Starts one of the four programs under Mono against the ERP stand-in, in the working folder run/<program>.
# Usage: ./run.sh quameza|prirero|alvavex|torrelor      (./run.sh erp starts only the ERP stand-in)
# The Windows paths of the code stay as written: under Mono, C:\EntegreSQL\Aktarim.ini is one literal file name in
# the working folder, and Shell("C:\EntegreSQL\Evas\Gonder.bat") runs ./C:/EntegreSQL/Evas/Gonder.bat.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
prog=${1:?usage: ./run.sh quameza|prirero|alvavex|torrelor|erp}
port=${ERP_PORT:-1433}
company=${ERP_COMPANY:-DEMO}
[ -f "$root/stubs/SqlServer/bin/Debug/SqlServer.exe" ] || dotnet build "$root/EntegreSQL.slnx"

# runs the SQL files $2... into the SQLite file $1 (an .sdf, or an ERP database of the stand-in)
sql() { python3 -c 'import sqlite3,sys
c=sqlite3.connect(sys.argv[1])
for f in sys.argv[2:]: c.executescript(open(f,encoding="utf-8").read())
c.commit()' "$@"; }

# the ERP stand-in, with the example company's database made from its schema and example rows
erp_up() { (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; }
if ! erp_up; then
  mkdir -p "$root/run/erpdata"
  db="$root/run/erpdata/Ent_$company.sqlite"
  [ -f "$db" ] || sql "$db" "$root/stubs/SqlServer/erp.sql" "$root/examples/erp.sql"
  nohup mono "$root/stubs/SqlServer/bin/Debug/SqlServer.exe" --port "$port" --data "$root/run/erpdata" > "$root/run/erp.log" 2>&1 &
  for _ in $(seq 100); do erp_up && break; sleep 0.2; done
fi
[ "$prog" = erp ] && exit 0

work="$root/run/$prog"
mkdir -p "$work"
cd "$work"
ini() { printf '[AKTARIM]\r\nSunucu=127.0.0.1,%s\r\nSirket=%s\r\nKullaniciNo=1\r\nKullaniciAdi=DEMO\r\n' "$port" "$company" > "$1"; }
# Mono's Shell checks the batch file under its literal name, then runs it by the slash path: both are laid out.
stub() { local p=${2//\\//}; mkdir -p "$(dirname "$p")"; cp "$root/stubs/terminal/$1" "$p"; cp "$p" "$2"; chmod +x "$p" "$2"; }
case "$prog" in
  quameza)
    exe="$root/001_QUAMEZA/src/bin/Debug/QUAMEZA.exe"
    ini 'C:\SBSNET\Aktarim.ini'
    [ -f 'C:\SBSNET\PocketData.sdf' ] || sql 'C:\SBSNET\PocketData.sdf' "$root/005_ALVAVEX/src/PocketData.sql" "$root/examples/handheld.sql"
    stub Yedekle.bat 'C:\SBSNET\EVAS\Yedekle.bat'; stub Gonder.bat 'C:\SBSNET\EVAS\Gonder.bat' ;;
  prirero)
    exe="$root/002_PRIRERO/src/bin/Debug/PRIRERO.exe"
    ini 'C:\EntegreSQL\Aktarim.ini'
    [ -f 'C:\EntegreSQL\Data\EntDepo.sdf' ] || sql 'C:\EntegreSQL\Data\EntDepo.sdf' "$root/002_PRIRERO/src/EntDepo.sql" "$root/examples/entdepo.sql"
    for f in "$root"/examples/BELMEVO/*.txt; do cp "$f" "C:\\EntegreSQL\\BELMEVO\\$(basename "$f")"; done ;;
  torrelor)
    exe="$root/004_TORRELOR/src/bin/Debug/TORRELOR.exe"
    ini 'C:\EntegreSQL\Aktarim.ini'
    [ -f 'C:\EntegreSQL\Data\EntDepo.sdf' ] || sql 'C:\EntegreSQL\Data\EntDepo.sdf' "$root/002_PRIRERO/src/EntDepo.sql"
    : > 'C:\EntegreSQL\Belmevo\AktarimText.txt'
    stub DepoAktar.bat 'C:\EntegreSQL\Belmevo\DepoAktar.bat' ;;
  alvavex)
    exe="$root/003_ALVAVEX/src/bin/Debug/ALVAVEX.exe"
    ini 'C:\EntegreSQL\Aktarim.ini'
    [ -f 'C:\EntegreSQL\Evas\PocketData.sdf' ] || sql 'C:\EntegreSQL\Evas\PocketData.sdf' "$root/005_ALVAVEX/src/PocketData.sql"
    # the terminal's last file, which Yedekle.bat backs up before the new one is made
    [ -f 'C:\EntegreSQL\Data\PocketData.sdf' ] || cp 'C:\EntegreSQL\Evas\PocketData.sdf' 'C:\EntegreSQL\Data\PocketData.sdf'
    stub Yedekle.bat 'C:\EntegreSQL\Evas\Yedekle.bat'; stub Gonder.bat 'C:\EntegreSQL\Evas\Gonder.bat' ;;
  *) echo "unknown program: $prog" >&2; exit 2 ;;
esac
# a Turkish culture, as on the programs' own machines (dates and numbers in names and files)
export LANG=tr_TR.UTF-8
if [ -n "${DISPLAY:-}" ]; then exec mono "$exe"; else exec xvfb-run -a mono "$exe"; fi
