#!/usr/bin/env bash
# Builds and runs the tests: installs what is missing (as root), sets up the Hebrew locale, a null
# sound device where there is no sound card, and the CUPS PDF printer, then runs dotnet test under Xvfb.
set -e
cd "$(dirname "$0")"
missing=""
for package in mono-complete xvfb xauth locales cups printer-driver-cups-pdf; do
  dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $missing
fi
if ! locale -a | grep -qx he_IL.utf8; then
  echo "he_IL.UTF-8 UTF-8" >> /etc/locale.gen
  locale-gen
fi
# Mono's beep spins for ever on a machine with no sound card and starves its thread pool.
[ -e /proc/asound/card0 ] || [ -e /etc/asound.conf ] || echo 'pcm.!default { type null }' > /etc/asound.conf
running() { lpstat -r 2>/dev/null | grep -q 'scheduler is running'; }
running || cupsd
for _ in $(seq 20); do running && break; sleep 0.5; done
if ! lpstat -d 2>/dev/null | grep -q ': PDF$'; then
  lpadmin -p PDF -E -v cups-pdf:/ -m "$(lpinfo -m | grep -o '^[^ ]*CUPS-PDF_opt.ppd')"
  lpadmin -d PDF
fi
LANG=he_IL.UTF-8 xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/WindowsApplication1.Tests
