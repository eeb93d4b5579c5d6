#!/usr/bin/env bash
# Installs what PRIDARIO needs on a Debian machine, builds it, and then
#   bash run.sh test    runs the tests
#   bash run.sh start   starts the program
set -e
cd "$(dirname "$0")"
packages="locales mono-complete libmono-sqlite4.0-cil libasound2 xvfb xauth xdotool xdg-utils xchm fonts-liberation cups printer-driver-cups-pdf poppler-utils"
dpkg -s $packages >/dev/null 2>&1 || { apt-get update && apt-get install -y $packages; }
# The printer stand-in: CUPS with a PDF printer as the default, when there is none; each print
# job lands as a PDF in $HOME/PDF.
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 40); do lpstat -r >/dev/null 2>&1 && break; sleep 0.25; done
if ! lpstat -d 2>/dev/null | grep -q "system default destination:"; then
  lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
  lpadmin -d PDF
fi
# The sound card stand-in: ALSA's default device writes to a file (stubs/alsa).
export ALSA_CONFIG_PATH=/usr/share/alsa/alsa.conf:$PWD/stubs/alsa/asound.conf
# The font stand-in: "Microsoft Sans Serif" is drawn with Liberation Sans (stubs/fonts).
export FONTCONFIG_FILE=$PWD/stubs/fonts/fonts.conf
# LANG names en_US.UTF-8, which the help viewer (xchm) sets up through the C library.
locale -a | grep -qx en_US.utf8 || { sed -i 's/^# *en_US.UTF-8 UTF-8/en_US.UTF-8 UTF-8/' /etc/locale.gen; locale-gen; }
export LANG=en_US.UTF-8 MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

case "${1:-test}" in
  test)
    set -o pipefail
    xvfb-run -a dotnet test -m:1 tests/PRIDARIO.Tests 2>&1 | tee /tmp/pridario-test.log
    # The closing line in the form "N passed, N failed".
    grep -oE 'Failed: +[0-9]+, Passed: +[0-9]+' /tmp/pridario-test.log | tail -1 |
      awk '{gsub(",", ""); print $4 " passed, " $2 " failed"}'
    ;;
  start)
    dotnet build -m:1 src/PRIDARIO.vbproj
    if [ -z "$DISPLAY" ]; then
      exec xvfb-run -a mono src/bin/Debug/net48/PRIDARIO.exe
    fi
    exec mono src/bin/Debug/net48/PRIDARIO.exe
    ;;
esac
