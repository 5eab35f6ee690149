#!/usr/bin/env bash
# Installs the Debian packages that building, running and testing both programs need (as root).
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
apt-get update -qq
apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil libgdiplus \
  xvfb xauth fonts-thai-tlwg \
  mariadb-server socat cups printer-driver-cups-pdf >/dev/null
