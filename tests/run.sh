#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and a virtual X display, with
# the CUPS PDF printer as the default printer (Mono's print preview needs a printer).
# Prints the closing line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
dotnet build tests/TermGrps.Tests/TermGrps.Tests.vbproj -nologo -v q || exit 1
if ! lpstat -d 2>/dev/null | grep -q "destination: PDF"; then
  pgrep -x cupsd >/dev/null || cupsd
  sleep 2
  lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF
fi
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
out=$(mktemp)
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/TermGrps.Tests/bin/Debug/net48/TermGrps.Tests.dll -noshadow -parallel none 2>&1 | tee "$out"
summary=$(grep -E "Total: [0-9]+" "$out" | tail -1)
rm -f "$out"
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" -eq 0 ] && [ "$total" -gt 0 ]
