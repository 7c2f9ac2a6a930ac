#!/usr/bin/env bash
# Installs what is missing (Debian's Mono, SQLite for Mono, libgdiplus, Xvfb, CUPS with a printer), builds the program and its
# tests, runs them under Xvfb and ends with the totals as one line: "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
need=()
for p in mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil \
         libmono-sqlite4.0-cil libgdiplus xvfb xauth cups-daemon cups-client cups-ppdc; do
  dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null || exit 1
fi
# Mono previews and prints only through a CUPS printer: a queue that prints to nowhere will do.
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  cupsd
  for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
fi
if ! lpstat -p Notas >/dev/null 2>&1; then
  ppd=$(mktemp -d)
  ppdc -d "$ppd" /usr/share/cups/drv/sample.drv && lpadmin -p Notas -E -v file:///dev/null -P "$ppd/generic.ppd" && lpadmin -d Notas
fi
dotnet build tests/ATLAS.Tests -nologo -v q || exit 1
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
out=$(mktemp)
timeout 1200 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/ATLAS.Tests/bin/Debug/net48/ATLAS.Tests.dll -parallel none 2>&1 | tee "$out"
total=$(grep -oE 'Total: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
bad=$(grep -oE '(Errors|Failed): [0-9]+' "$out" | awk -F': ' '{s+=$2} END {print s+0}')
skipped=$(grep -oE 'Skipped: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
rm -f "$out"
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - bad - skipped)) passed, $bad failed"
[ "$bad" -eq 0 ] && [ "$total" -gt 0 ]
