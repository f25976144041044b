#!/usr/bin/env bash
# Starts the program: builds it if needed, lays a run folder holding the data file (made from src/sistema.sql where missing)
# and runs the program there under Mono in pt-BR. Usage: ./start.sh [run folder]   (default: ./run)
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir=$(mkdir -p "${1:-$here/run}" && cd "${1:-$here/run}" && pwd)
exe="$here/src/bin/Debug/net48/Gerenciamento com PVD.exe"
dotnet build "$here/src" -nologo -v q >/dev/null
cd "$dir"
db='C:\Sistema de Gerenciamento\sistema.dsg'
[ -f "$db" ] || sqlite3 "$db" < "$here/src/sistema.sql" >/dev/null
# The restore loader and recdrs.mpxt, where the code names them (C:\Program Files\Sistema de Gerenciamento\...). Mono's Shell
# checks the path with / for \ (a folder tree), then runs the file of that one name; the links keep the loader next to the program.
# Laid only where missing: the run folder is not changed again (the trial counts from it).
for f in 'C:\Program Files\Sistema de Gerenciamento\carregaBackup.dll' 'C:/Program Files/Sistema de Gerenciamento/carregaBackup.dll'; do
  [ -L "$f" ] || { mkdir -p "$(dirname "$f")" && ln -s "$(dirname "$exe")/carregaBackup.exe" "$f"; }
done
[ -f 'C:\Program Files\Sistema de Gerenciamento\recdrs.mpxt' ] || touch 'C:\Program Files\Sistema de Gerenciamento\recdrs.mpxt'
LANG=pt_BR.UTF-8 exec mono "$exe"
