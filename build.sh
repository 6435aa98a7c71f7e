#!/usr/bin/env bash
# One entry point: installs what is missing, builds the solution, runs the tests, starts the programs.
#   ./build.sh                 install, build and run every test
#   ./build.sh start PROGRAM   build, then start CalneLix, DualScreen or updater under Mono (and Xvfb when no display)
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=en_US.UTF-8 DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

install() {
  local need=()
  command -v mono >/dev/null || need+=(mono-complete)
  command -v Xvfb >/dev/null || need+=(xvfb)
  [ -e /usr/lib/mono/4.5/Mono.Data.Sqlite.dll ] || need+=(libmono-sqlite4.0-cil)
  if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
  fi
}

build() { dotnet build CalneLix.sln -v q -nologo -clp:NoSummary; }

display() {
  if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    if ! pgrep -f "Xvfb :99" >/dev/null; then
      Xvfb :99 -screen 0 1366x768x24 >/dev/null 2>&1 &
      for _ in $(seq 50); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.1; done
    fi
  fi
}

# The program reads its report definitions from the user's documents folder ($HOME under Mono).
documents() {
  mkdir -p "$HOME/DraleVik Corp/Reports" "$HOME/DraleVik Corp/MSA"
  cp -n 003_CalneLix/src/Reports/*.xml "$HOME/DraleVik Corp/Reports/"
}

# The SQL Server stand-in on 127.0.0.1:1433, where the settings point, unless something listens there already.
sqlserver() {
  (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && return
  mono stubs/SqlServer/bin/Debug/SqlServer.exe 1433 .data/sql 003_CalneLix/src/Database >/dev/null 2>&1 &
  for _ in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && return; sleep 1; done
}

runtests() {
  display
  local runner passed=0 failed=0 rc=0
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
  mkdir -p TestResults
  # Tests write settings, documents and registry under HOME: give them a fresh one.
  local home; home=$(mktemp -d)
  HOME=$home documents
  for dll in tests/*/bin/Debug/*.Tests.dll; do
    local name; name=$(basename "$dll" .dll)
    # The results are judged from the XML: Mono's WinForms finalizers may fail as the runner exits, after it wrote it.
    rm -f "TestResults/$name.xml"
    HOME=$home mono "$runner" "$dll" -noshadow -noappdomain -xml "TestResults/$name.xml" || true
    if [ ! -s "TestResults/$name.xml" ]; then echo "$name: no results"; rc=1; continue; fi
    read -r p f < <(python3 -c "import sys,xml.etree.ElementTree as E;a=E.parse(sys.argv[1]).getroot().find('assembly');print(a.get('passed'),int(a.get('failed'))+int(a.get('errors')))" "TestResults/$name.xml")
    passed=$((passed + p)); failed=$((failed + f))
    [ "$f" -eq 0 ] || rc=1
  done
  rm -rf "$home"
  echo "tests: $passed passed, $failed failed"
  return $rc
}

case "${1:-test}" in
  test) install; build; runtests ;;
  start)
    install; build; display; documents
    case "${2:-CalneLix}" in
      CalneLix) sqlserver; exec mono 003_CalneLix/src/bin/Debug/CalneLix.exe ;;
      DualScreen) exec mono 002_DualScreen/src/bin/Debug/DualScreen.exe ;;
      updater) shift 2; exec mono 003_CalneLix/src/bin/Debug/updater.exe "$@" ;;
      *) echo "unknown program: $2" >&2; exit 2 ;;
    esac ;;
  *) echo "usage: ./build.sh [test | start CalneLix|DualScreen|updater]" >&2; exit 2 ;;
esac
