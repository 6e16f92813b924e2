#!/usr/bin/env bash
# Installs the Debian packages the project needs that are not installed yet (root, or sudo).
set -euo pipefail
pkgs=(mono-complete xvfb xauth mariadb-server unixodbc odbc-mariadb gcc)
missing=()
for p in "${pkgs[@]}"; do
  dpkg-query -W -f='${Status}' "$p" 2>/dev/null | grep -q 'install ok installed' || missing+=("$p")
done
[ ${#missing[@]} -eq 0 ] && exit 0
sudo=; [ "$(id -u)" -eq 0 ] || sudo=sudo
$sudo apt-get update
$sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
