#!/usr/bin/env bash
# Installs the Debian packages that building, running and testing both programs need (as root).
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
apt-get update -qq
apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil libgdiplus \
  xvfb xauth fonts-thai-tlwg fonts-noto-ui-core fonts-freefont-ttf \
  mariadb-server socat cups printer-driver-cups-pdf >/dev/null
# Tahoma, which the forms ask for, drawn with FreeSerif.
install -m 644 "$(dirname "$0")/fonts-tahoma.conf" /etc/fonts/conf.d/60-belrozo-tahoma.conf
fc-cache -f >/dev/null 2>&1 || true
