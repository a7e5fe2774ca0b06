#!/usr/bin/env bash
# Installs what is missing from Debian's packages, builds the program and its tests, and runs them
# under Mono, in the Japanese locale, on a display (Xvfb where there is none).
set -e
cd "$(dirname "$0")/.."
sudo=""; [ "$(id -u)" = 0 ] || sudo=sudo
need=""
for p in mono-complete libgdiplus locales fonts-ipafont xvfb xauth cups printer-driver-cups-pdf; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  $sudo apt-get update -q
  $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y -q $need
fi
locale -a | grep -qx 'ja_JP.utf8' || $sudo localedef -i ja_JP -f UTF-8 ja_JP.UTF-8
$sudo bash stubs/pdf-printer.sh
[ -n "$DISPLAY" ] || exec xvfb-run -a bash "$0" "$@"
dotnet build tests/Tests.vbproj
cd tests/bin/Debug/net48
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
LANG=ja_JP.UTF-8 MONO_IOMAP=all mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" Tests.dll -noshadow
