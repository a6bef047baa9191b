#!/usr/bin/env bash
# The one test command: builds everything (build.sh), runs every test, ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# xunit projects on net10.0, run with dotnet test
DOTNET_TESTS=(
  tests/GalteLin.Core.Tests/GalteLin.Core.Tests.csproj
  tests/gallaro.Services.Tests/gallaro.Services.Tests.csproj
  tests/DbProcesses.Tests/DbProcesses.Tests.csproj
  tests/gallaro.Tests/gallaro.Tests.csproj
)
# VB / net48 xunit projects, run under Mono with xunit.runner.console inside xvfb-run ("project|runner options")
MONO_TESTS=(
  # the program keeps the first database it reads and one WizarPOS client per process: the start on a new database
  # and the fiscal clients run in a process of their own
  "tests/WeldaRio.Tests/WeldaRio.Tests.vbproj|-noclass WeldaRio.Tests.StartTests -noclass WeldaRio.Tests.FiscalRegisterTests"
  "tests/WeldaRio.Tests/WeldaRio.Tests.vbproj|-class WeldaRio.Tests.StartTests -class WeldaRio.Tests.FiscalRegisterTests"
  tests/Sendmail.Tests/Sendmail.Tests.vbproj
  tests/ExcelToSQL.Tests/ExcelToSQL.Tests.csproj
  tests/DbProcesses.Mono.Tests/DbProcesses.Mono.Tests.csproj
  # the switch of database ends with the program's restart (Application.Exit): a process of its own
  "tests/DorbeNia.Tests/DorbeNia.Tests.vbproj|-noclass DorbeNia.Tests.SwitchDatabaseTests"
  "tests/DorbeNia.Tests/DorbeNia.Tests.vbproj|-class DorbeNia.Tests.SwitchDatabaseTests"
)
passed=0; failed=0; log=$(mktemp)
# Mono's file dialog opens in the folder it last showed (kept in ~/.mono/mwf_config); a folder since deleted (an earlier
# clone's bin) hangs it, so each run starts without that memory
rm -f "$HOME/.mono/mwf_config"
if ! ./build.sh; then echo "0 passed, 1 failed"; exit 1; fi
for p in "${DOTNET_TESTS[@]}"; do
  echo "== dotnet test $p"
  dotnet test "$p" -c Release -nologo 2>&1 | tee "$log"
  line=$(grep -E "(Passed|Failed)! +- +Failed: +[0-9]+, Passed: +[0-9]+" "$log" | tail -1)
  if [ -z "$line" ]; then failed=$((failed+1)); continue; fi
  f=$(sed -E 's/.*Failed: +([0-9]+).*/\1/' <<<"$line"); s=$(sed -E 's/.*Passed: +([0-9]+).*/\1/' <<<"$line")
  passed=$((passed+s)); failed=$((failed+f))
done
i=0; retried=
while [ $i -lt ${#MONO_TESTS[@]} ]; do
  entry=${MONO_TESTS[$i]}; i=$((i+1))
  p=${entry%%|*}; opts=""; [[ "$entry" == *"|"* ]] && opts=${entry#*|}
  echo "== mono xunit $p"
  dotnet build "$p" -c Release -nologo -v quiet -clp:ErrorsOnly || { failed=$((failed+1)); continue; }
  # the runner comes into the NuGet cache with the first of these projects' restore
  runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3" -name xunit.console.exe -path '*net472*' 2>/dev/null | head -1)
  dir=$(dirname "$p"); name=$(basename "${p%.*}")
  dll=$(find "$dir/bin/Release" -name "$name.dll" | head -1)
  (cd "$(dirname "$dll")" && timeout 1200 xvfb-run -a mono "$runner" "$(basename "$dll")" -noshadow -verbose $opts) >"$log" 2>&1 &
  run=$!; tail -f --pid=$run "$log" & fin=
  # Mono can hang unloading the test domain once every test has run (its timer thread, aborted in mid-sort, ends in
  # the runner's unhandled-exception exit): 60 s after "Finished" the runner is stopped, and its per-test lines count
  while kill -0 $run 2>/dev/null; do
    grep -q "^  Finished: " "$log" && : "${fin:=$SECONDS}"
    [ -n "$fin" ] && [ $((SECONDS - fin)) -ge 60 ] && pkill -f "^mono $runner $(basename "$dll") "
    # a native crash (seen once: libgdiplus freeing a font twice from the finalizer thread) leaves the runner hanging in
    # Mono's crash reporter: it is stopped at once, and the first entry that crashes so runs once more
    grep -q "Native Crash Reporting" "$log" && pkill -9 -f "^mono $runner $(basename "$dll") " ; sleep 1
  done; wait
  if grep -q "Native Crash Reporting" "$log" && [ -z "$retried" ]; then retried=1; MONO_TESTS+=("$entry"); continue; fi
  line=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" "$log" | tail -1)
  if [ -z "$line" ] && [ -n "$fin" ]; then
    line="Total: $(grep -c '\[FINISHED\]' "$log"), Errors: 0, Failed: $(grep -c '\[FAIL\]' "$log"), Skipped: $(grep -c '\[SKIP\]' "$log")"
  fi
  if [ -z "$line" ]; then failed=$((failed+1)); continue; fi
  t=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line"); e=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
  f=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line"); k=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
  passed=$((passed+t-f-k)); failed=$((failed+f+e))
done
rm -f "$log"
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
