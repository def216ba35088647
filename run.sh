#!/usr/bin/env bash
# Readies this machine for parastari and then runs its tests (`bash run.sh test`) or starts it
# (`bash run.sh start`): installs the Debian packages that are missing, starts MariaDB here, creates
# the database (parastari_test for the tests, parastari for the program) and its user from
# db/parastari.sql, and builds.
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil xvfb xauth mariadb-server"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
if ! mysqladmin ping >/dev/null 2>&1; then
    service mariadb start >/dev/null
fi
# The program's database is parastari; the tests' own, parastari_test (tests/app.config).
database=parastari
[ "${1:-test}" = test ] && database=parastari_test
mysql <<SQL
CREATE DATABASE IF NOT EXISTS $database CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'parastari'@'localhost' IDENTIFIED BY 'parastari';
GRANT ALL ON $database.* TO 'parastari'@'localhost';
SQL
mysql $database < db/parastari.sql
case "${1:-test}" in
test)
    dotnet build tests/parastari.Tests.vbproj -nologo -v q
    packages_dir=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
    # A display of its own: Xvfb writes its number once it takes connections. Without -noreset it
    # resets when its first client leaves, and Mono's forms then at times find no display.
    display_file=$(mktemp)
    Xvfb -displayfd 3 -noreset -screen 0 1280x1024x24 -nolisten tcp 3>"$display_file" 2>/dev/null &
    xvfb=$!
    trap 'kill $xvfb' EXIT
    until [ -s "$display_file" ]; do sleep 0.1; done
    DISPLAY=:$(cat "$display_file") mono "$packages_dir/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
        tests/bin/Debug/net48/parastari.Tests.dll -parallel none
    ;;
start)
    dotnet build src/parastari.vbproj -nologo -v q
    if [ -n "${DISPLAY:-}" ]; then
        mono src/bin/Debug/net48/parastari.exe
    else
        xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono src/bin/Debug/net48/parastari.exe
    fi
    ;;
esac
