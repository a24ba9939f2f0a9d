#!/usr/bin/env bash
# Builds every project; with "test", also runs all test assemblies under Mono (forms headless under Xvfb).
set -uo pipefail
cd "$(dirname "$0")"
export LANG=it_IT.UTF-8 MONO_IOMAP=all
PROJECTS=(
  FACTURAprj/src/App.vbproj
  FACTURAprj/FacturaLib/FacturaLib.csproj
)
TESTS=(
  tests/FacturaLib.Tests/FacturaLib.Tests.csproj
  tests/FACTURAprj.Tests/FACTURAprj.Tests.vbproj
)
for p in "${PROJECTS[@]}" "${TESTS[@]}"; do
  dotnet build "$p" -c Release -nologo -v q --artifacts-path artifacts || { echo "build failed: $p"; exit 1; }
done
[ "${1:-}" = test ] || exit 0
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe 2>/dev/null | head -1)
passed=0; failed=0; rc=0
# The tests run with a home folder of their own, made fresh for the run (Mono keeps the file dialog's
# last folder in ~/.mono/mwf_config; exported PDFs land in the home folder): the user's stays as it is.
home=$(mktemp -d); trap 'rm -rf "$home"' EXIT
for t in "${TESTS[@]}"; do
  name=$(basename "$t" | sed 's/\.[a-z]*proj$//')
  dll=artifacts/bin/$name/release/$name.dll
  out=$(cd "$(dirname "$dll")" && env -u XDG_CONFIG_HOME -u XDG_DATA_HOME HOME="$home" xvfb-run -a mono "$runner" "$(basename "$dll")" -noshadow -parallel none 2>&1); r=$?
  echo "$out"
  line=$(echo "$out" | grep -E 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+' | tail -1)
  tot=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); err=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  fl=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); sk=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
  if [ -z "$line" ]; then failed=$((failed+1)); rc=1; continue; fi
  passed=$((passed+tot-fl-err-sk)); failed=$((failed+fl+err))
  [ $r -ne 0 ] && rc=1
done
echo "$passed passed, $failed failed"
[ $failed -eq 0 ] && exit $rc || exit 1
