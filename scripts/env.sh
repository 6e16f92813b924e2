# Sourced: `source scripts/env.sh`. Sets the environment the programs and tests run with, and writes
# the registry file (read by the advapi32 stand-in) for the run folder run/ when it is missing (`winreg DIR`
# writes it for DIR); values the user edits there stay, as a registry's do.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
# A large nursery makes collections, and so the finalizer thread's font deletes, rare while forms are built
# (libgdiplus may crash when fonts are deleted on that thread while the UI thread creates others).
export MONO_GC_PARAMS=nursery-size=256m
export ROOT ODBCINI=$ROOT/db/odbc.ini MONO_IOMAP=all WINREG_FILE=${DB_DIR:-$ROOT/.db}/winreg.ini
if [ -n "${DB_PORT:-}" ]; then  # another instance (scripts/db.sh): the same DSNs on its port
  mkdir -p "${DB_DIR:-$ROOT/.db}"; ODBCINI=${DB_DIR:-$ROOT/.db}/odbc.ini
  sed "s/13306/$DB_PORT/" "$ROOT/db/odbc.ini" >"$ODBCINI"
fi
winreg() {
  local dir key
  [ -e "$WINREG_FILE" ] && return
  dir=$(realpath -m "$1")
  mkdir -p "$(dirname "$WINREG_FILE")"
  for key in CYDABEXNetwork GaldaVia; do
    printf '[HKEY_LOCAL_MACHINE\\SOFTWARE\\%s\\COMMON\\SystemInformation]\n' "$key"
    printf '%s\n' SQLUserName=mcnuser SQLUserPassword=mcnpass MeasureUnit=metric "ASISSystemRoot=$dir" \
      "ParentComputerRoot=$dir" SIUnits=OFF Language=English ''
  done >"$WINREG_FILE"
}
winreg "$ROOT/run"
