#!/usr/bin/env bash
# Installs what a fresh Debian machine lacks (as root) and starts MariaDB with the program's user.
set -e
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
command -v mariadbd >/dev/null || command -v mysqld >/dev/null || need+=(mariadb-server)
command -v chromium >/dev/null || need+=(chromium)
command -v chromedriver >/dev/null || need+=(chromium-driver)
fc-list 2>/dev/null | grep -qi nanum || need+=(fonts-nanum)
command -v cupsd >/dev/null || need+=(cups printer-driver-cups-pdf)
command -v pdftotext >/dev/null || need+=(poppler-utils)
if [ ${#need[@]} -gt 0 ]; then
  if [ "$(id -u)" = 0 ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
  else
    echo "missing: ${need[*]} (run as root or install them)" >&2; exit 1
  fi
fi
# A printer (PDF files in ~/PDF) for the program's print jobs.
if [ "$(id -u)" = 0 ]; then
  # lpstat -r answers 0 whether or not the scheduler runs: read what it says.
  lpstat -r 2>/dev/null | grep -q "is running" || service cups start >/dev/null 2>&1 || (cupsd >/dev/null 2>&1 || true)
  for i in $(seq 1 10); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
  lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || true
  lpadmin -d PDF 2>/dev/null || true
fi
# MariaDB on 127.0.0.1:3306, unless one already answers there.
if ! mysqladmin -h127.0.0.1 -P"${TALLALIA_DB_PORT:-3306}" ping >/dev/null 2>&1; then
  service mariadb start >/dev/null 2>&1 || (mysqld_safe >/dev/null 2>&1 &)
  for i in $(seq 1 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
u="${TALLALIA_DB_USER:-tallalia}"; p="${TALLALIA_DB_PASSWORD:-tallalia}"
if [ "$(id -u)" = 0 ]; then
  mysql -e "CREATE USER IF NOT EXISTS '$u'@'127.0.0.1' IDENTIFIED BY '$p'; CREATE USER IF NOT EXISTS '$u'@'localhost' IDENTIFIED BY '$p'; GRANT ALL ON *.* TO '$u'@'127.0.0.1' WITH GRANT OPTION; GRANT ALL ON *.* TO '$u'@'localhost' WITH GRANT OPTION;"
fi
