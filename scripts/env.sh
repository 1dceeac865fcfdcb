# Sourced by scripts/test.sh and scripts/start.sh: installs what is missing from Debian's packages,
# starts MariaDB on 127.0.0.1 with its data folder inside the checkout, loads db/, serves stubs/download and
# starts Xvfb when there is no display.
ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
export MONO_IOMAP=all
# The program runs on Korean Windows: Korean culture (dates as yyyy-MM-dd) and Korean fonts.
export LANG=ko_KR.UTF-8
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v mariadbd >/dev/null || need="$need mariadb-server"
command -v Xvfb >/dev/null || need="$need xvfb xauth"
[ -d /usr/share/fonts/truetype/nanum ] || need="$need fonts-nanum"
command -v cupsd >/dev/null && [ -d /usr/share/ppd/cups-pdf ] || need="$need cups printer-driver-cups-pdf"
if [ -n "$need" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
SQL="mariadb -h127.0.0.1 -P3306 -uelvenix -pelvenix"
if ! mariadb-admin -h127.0.0.1 -P3306 -uelvenix -pelvenix ping >/dev/null 2>&1; then
  DATA="$ROOT/.data/mysql"
  fresh=0
  if [ ! -d "$DATA/mysql" ]; then
    mkdir -p "$DATA"
    mariadb-install-db --no-defaults --user=root --datadir="$DATA" --lower-case-table-names=1 >/dev/null 2>&1
    fresh=1
  fi
  mariadbd --no-defaults --user=root --datadir="$DATA" --bind-address=127.0.0.1 --port=3306 \
    --socket="$ROOT/.data/mysql.sock" --lower-case-table-names=1 --sql-mode='' \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
    --log-error="$ROOT/.data/mysql.err" --pid-file="$ROOT/.data/mysql.pid" >/dev/null 2>&1 &
  for i in $(seq 60); do
    mariadb-admin --socket="$ROOT/.data/mysql.sock" -uroot ping >/dev/null 2>&1 && break; sleep 1
  done
  if [ $fresh = 1 ]; then
    mariadb --socket="$ROOT/.data/mysql.sock" -uroot -e "CREATE USER 'elvenix'@'%' IDENTIFIED BY 'elvenix'; GRANT ALL ON *.* TO 'elvenix'@'%' WITH GRANT OPTION; CREATE USER 'elvenix'@'localhost' IDENTIFIED BY 'elvenix'; GRANT ALL ON *.* TO 'elvenix'@'localhost' WITH GRANT OPTION;"
  fi
fi
for f in "$ROOT"/db/*.sql; do
  $SQL --default-character-set=utf8mb4 < "$f" || { echo "db: $f failed"; exit 1; }
done
# Printing: a virtual PDF printer (files land in ~/PDF) as the default printer.
pgrep -x cupsd >/dev/null || { cupsd; sleep 1; }
lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null; lpoptions -d PDF >/dev/null; }
# Downloads (the setting DownloadUrl): stubs/download served on 127.0.0.1:18080 when nothing answers there.
if ! (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null; then
  python3 -m http.server 18080 --bind 127.0.0.1 --directory "$ROOT/stubs/download" </dev/null >/dev/null 2>&1 &
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null && break; sleep 0.1; done
fi
# Manuals are saved to the Desktop, which Windows always has.
mkdir -p "$HOME/Desktop"
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  pgrep -f "Xvfb :99" >/dev/null || { Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 & sleep 1; }
fi
