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
  # The tests read the PDF printer's printouts with pdftotext.
  command -v pdftotext >/dev/null || need+=(poppler-utils)
  # The printer: a PDF printer from Debian's packages (CUPS, without the network printer finders it recommends).
  local print=()
  command -v cupsd >/dev/null || print+=(cups)
  [ -e /usr/lib/cups/backend/cups-pdf ] || print+=(printer-driver-cups-pdf)
  if [ $((${#need[@]} + ${#print[@]})) -gt 0 ]; then
    apt-get update -qq
    [ ${#need[@]} -eq 0 ] || DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
    [ ${#print[@]} -eq 0 ] || DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends "${print[@]}" >/dev/null
  fi
}

# Starts CUPS when it isn't running and adds the PDF printer (printouts land in ~/PDF) as the default when there is none.
printer() {
  running() { lpstat -r 2>/dev/null | grep -q "scheduler is running"; }
  running || /usr/sbin/cupsd
  for _ in $(seq 50); do running && break; sleep 0.1; done
  lpstat -d 2>/dev/null | grep -q "destination:" && return
  lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
  lpadmin -d PDF
}

build() { dotnet build CalneLix.sln -v q -nologo -clp:NoSummary; }

display() {
  if [ -z "${DISPLAY:-}" ]; then
    # A display of this run's own: Xvfb picks a free number and writes it to the file.
    local f; f=$(mktemp)
    Xvfb -displayfd 5 -noreset -screen 0 1920x1200x24 5>"$f" >/dev/null 2>&1 &
    XVFB_PID=$!
    for _ in $(seq 300); do [ -s "$f" ] && break; sleep 0.1; done
    export DISPLAY=":$(tr -dc 0-9 < "$f")"
    rm -f "$f"
    for _ in $(seq 100); do [ -e "/tmp/.X11-unix/X${DISPLAY#:}" ] && break; sleep 0.1; done
    sleep 1
  fi
}

# The program reads its report definitions from the user's documents folder ($HOME under Mono).
documents() {
  mkdir -p "$HOME/DraleVik Corp/Reports" "$HOME/DraleVik Corp/MSA" "$HOME/DraleVik Corp/DandH" "$HOME/DraleVik Corp/SQL"
  cp -n CalneLix/src/Reports/*.xml "$HOME/DraleVik Corp/Reports/"
}

# The SQL Server stand-in on 127.0.0.1:1433, where the settings point, unless something listens there already.
sqlserver() {
  (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && return
  mono stubs/SqlServer/bin/Debug/SqlServer.exe 1433 .data/sql CalneLix/src/Database >/dev/null 2>&1 &
  for _ in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && return; sleep 1; done
}

# Runs one test assembly (or one class of it, $3) with a fresh HOME; p and f are its result file's counts.
runone() {
  local dll=$1 out=$2 home
  # The display of this run is started again if it went away.
  if [ -n "${XVFB_PID:-}" ] && ! kill -0 "$XVFB_PID" 2>/dev/null; then unset DISPLAY; display; fi
  home=$(mktemp -d)
  HOME=$home documents
  rm -f "$out"
  # The results are judged from the XML: Mono's WinForms finalizers may fail as the runner exits, after it wrote it.
  # A class whose dialog never answers is stopped after 10 minutes and counts as failed.
  HOME=$home timeout 600 mono "$runner" "$dll" -noshadow -noappdomain -xml "$out" ${3:+-class "$3"} || true
  rm -rf "$home"
  if [ ! -s "$out" ]; then echo "$(basename "$out"): no results"; p=0; f=1; return 1; fi
  read -r p f < <(python3 -c "import sys,xml.etree.ElementTree as E;a=E.parse(sys.argv[1]).getroot().find('assembly');g=lambda k:int(a.get(k) or 0) if a is not None else 0;print(g('passed'),g('failed')+g('errors'))" "$out")
  [ "$f" -eq 0 ]
}

count() {
  passed=$((passed + p)); failed=$((failed + f))
  [ "$f" -eq 0 ] || rc=1
}

runtests() {
  display
  local runner passed=0 failed=0 rc=0 p f
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
  mkdir -p TestResults
  for dll in tests/*/bin/Debug/*.Tests.dll; do
    local name dir cls
    name=$(basename "$dll" .dll); dir=tests/$name
    if ls "$dir"/*.vb >/dev/null 2>&1; then
      # Visual Basic test classes drive the program's forms: each class runs in a process of its own,
      # so what one leaves behind in Mono's WinForms or in the settings can't disturb another.
      for cls in $(grep -l "<Fact" "$dir"/*.vb | xargs sed -n 's/^Public Class \([A-Za-z0-9_]*\).*/\1/p'); do
        # A class that fails is run once more, and that run counts: Mono's WinForms under Xvfb now and then
        # loses a posted event or crashes; a job that is broken fails both times.
        if ! runone "$dll" "TestResults/$name.$cls.xml" "$name.$cls"; then
          echo "$cls: run again"; runone "$dll" "TestResults/$name.$cls.xml" "$name.$cls" || true
        fi
        count
      done
    else
      runone "$dll" "TestResults/$name.xml" || true; count
    fi
  done
  [ -n "${XVFB_PID:-}" ] && kill "$XVFB_PID" 2>/dev/null
  echo "tests: $passed passed, $failed failed"
  return $rc
}

case "${1:-test}" in
  test) install; printer; build; runtests ;;
  start)
    install; printer; build; display; documents
    case "${2:-CalneLix}" in
      CalneLix) sqlserver
        # The D&H XML stand-in on 127.0.0.1:8090, where DandHXMLUrl points, unless something listens there already.
        (exec 3<>/dev/tcp/127.0.0.1/8090) 2>/dev/null || { mono stubs/DandH/bin/Debug/DandH.exe 8090 .data/dandh >/dev/null 2>&1 & }
        exec mono CalneLix/src/bin/Debug/CalneLix.exe ;;
      DualScreen) exec mono DualScreen/src/bin/Debug/DualScreen.exe ;;
      updater) shift 2; exec mono CalneLix/src/bin/Debug/updater.exe "$@" ;;
      *) echo "unknown program: $2" >&2; exit 2 ;;
    esac ;;
  *) echo "usage: ./build.sh [test | start CalneLix|DualScreen|updater]" >&2; exit 2 ;;
esac
