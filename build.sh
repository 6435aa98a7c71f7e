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
    pgrep -f "Xvfb :99" >/dev/null || { Xvfb :99 -screen 0 1366x768x24 >/dev/null 2>&1 & sleep 1; }
  fi
}

runtests() {
  display
  local runner passed=0 failed=0 rc=0
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
  mkdir -p TestResults
  # Tests write settings, documents and registry under HOME: give them a fresh one.
  local home; home=$(mktemp -d)
  for dll in tests/*/bin/Debug/*.Tests.dll; do
    local name; name=$(basename "$dll" .dll)
    HOME=$home mono "$runner" "$dll" -noshadow -xml "TestResults/$name.xml" || rc=1
    read -r p f < <(python3 -c "import sys,xml.etree.ElementTree as E;a=E.parse(sys.argv[1]).getroot().find('assembly');print(a.get('passed'),int(a.get('failed'))+int(a.get('errors')))" "TestResults/$name.xml")
    passed=$((passed + p)); failed=$((failed + f))
  done
  rm -rf "$home"
  echo "tests: $passed passed, $failed failed"
  return $rc
}

case "${1:-test}" in
  test) install; build; runtests ;;
  start)
    install; build; display
    case "${2:-CalneLix}" in
      CalneLix) exec mono 003_CalneLix/src/bin/Debug/CalneLix.exe ;;
      DualScreen) exec mono 002_DualScreen/src/bin/Debug/DualScreen.exe ;;
      updater) shift 2; exec mono 003_CalneLix/src/bin/Debug/updater.exe "$@" ;;
      *) echo "unknown program: $2" >&2; exit 2 ;;
    esac ;;
  *) echo "usage: ./build.sh [test | start CalneLix|DualScreen|updater]" >&2; exit 2 ;;
esac
