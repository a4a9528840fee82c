#!/usr/bin/env bash
# bash run.sh       compila e abre o programa (MariaDB com db/schema.sql, Mono em pt-BR)
# bash run.sh test  compila e roda todos os testes (eles apagam os dados do banco projeto_p2)
set -euo pipefail
cd "$(dirname "$0")"
root=$([ "$(id -u)" = 0 ] || echo sudo)
pacotes="mono-devel libmono-system-windows-forms4.0-cil xvfb xauth mariadb-server"
faltam=$(for p in $pacotes; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$faltam" ]; then
  $root apt-get update
  $root env DEBIAN_FRONTEND=noninteractive apt-get install -y $faltam
fi
$root mariadb-admin ping >/dev/null 2>&1 || $root service mariadb start
$root mariadb -e "use projeto_p2" 2>/dev/null || $root mariadb < db/schema.sql
export LANG=pt_BR.UTF-8 MONO_IOMAP=all
tela() { if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a -s "-screen 0 1280x800x24" "$@"; fi; }
if [ "${1:-}" = test ]; then
  dotnet build tests/projetop2.Tests -c Release
  pacotes_nuget=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
  tela mono "$pacotes_nuget/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/projetop2.Tests/bin/Release/net48/projetop2.Tests.exe
else
  dotnet build src -c Release
  tela mono src/bin/Release/net48/projetop2.exe
fi
