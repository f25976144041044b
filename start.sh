#!/usr/bin/env bash
# Starts the program: builds it if needed, lays a run folder holding the data file (made from src/sistema.sql where missing)
# and runs the program there under Mono in pt-BR. Usage: ./start.sh [run folder]   (default: ./run)
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir=$(mkdir -p "${1:-$here/run}" && cd "${1:-$here/run}" && pwd)
exe="$here/src/bin/Debug/net48/Gerenciamento com PVD.exe"
[ -f "$exe" ] || dotnet build "$here/src" -nologo -v q
cd "$dir"
db='C:\Sistema de Gerenciamento\sistema.dsg'
[ -f "$db" ] || sqlite3 "$db" < "$here/src/sistema.sql"
LANG=pt_BR.UTF-8 exec mono "$exe"
