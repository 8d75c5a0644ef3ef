#!/usr/bin/env bash
# Starts one of the templates against the stand-ins in stubs/ (the Vision host, its database,
# the browser).
#   stubs/start.sh lo_alcbi|loalcbi|mirinex|cyvovo [arguments for the program]
# Settings (environment variables) that are unset get these defaults; DATA is
# $XDG_DATA_HOME/talrivik-stubs, else ~/.local/share/talrivik-stubs, else $TMPDIR/talrivik-stubs:
#   VISION_DB=DATA/vision.db        the stand-in database; made from stubs/vision-db.sql when absent
#   VISION_PATIENT_ID=1             the patient selected in Vision (0 or empty: none)
#   VISION_CONSULTATION_ID=0        the consultation open in Vision (0 or empty: none)
#   VISION_STAFF_ID=1               the staff member logged in to Vision
#   VISION_FILED_OUT=DATA/filed.xml the file that filing appends each message to
#   BROWSER_LOG=DATA/browser.log    the file that the browser stand-in appends each address to
#   MONO_REGISTRY_PATH=DATA/registry  Mono's machine registry, where the browser is registered
#   WORD_PRINT_OUT=DATA/printed.rtf   the file the Word stand-in prints to
# It also sets LANG=en_GB.UTF-8 (and clears LC_ALL) and registers stubs/browser.sh as the web
# browser in the Mono registry (HKEY_CLASSES_ROOT\http\shell\open\command).
# A program not built yet is built first.
set -euo pipefail

stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
repo=$(dirname "$stubs")

usage() {
    echo "usage: stubs/start.sh lo_alcbi|mirinex|cyvovo [arguments for the program]" >&2
    exit 2
}
[ $# -ge 1 ] || usage
case "$1" in
    lo_alcbi|loalcbi) project="$repo/lo_alcbi/src"; exe="$project/bin/Debug/loalcbi.exe" ;;
    mirinex)          project="$repo/mirinex/src"; exe="$project/bin/Debug/mirinex.exe" ;;
    cyvovo)           project="$repo/cyvovo/src";  exe="$project/bin/Debug/cyvovo.exe" ;;
    *) usage ;;
esac
shift
if [ ! -f "$exe" ]; then
    dotnet build "$project" -nologo -v q -clp:ErrorsOnly >&2
fi

if [ -n "${XDG_DATA_HOME:-}" ]; then
    data="$XDG_DATA_HOME/talrivik-stubs"
elif [ -n "${HOME:-}" ]; then
    data="$HOME/.local/share/talrivik-stubs"
else
    data="${TMPDIR:-/tmp}/talrivik-stubs"
fi
mkdir -p "$data"

export VISION_DB="${VISION_DB:-$data/vision.db}"
export VISION_PATIENT_ID="${VISION_PATIENT_ID-1}"
export VISION_CONSULTATION_ID="${VISION_CONSULTATION_ID-0}"
export VISION_STAFF_ID="${VISION_STAFF_ID-1}"
export VISION_FILED_OUT="${VISION_FILED_OUT:-$data/filed.xml}"
export BROWSER_LOG="${BROWSER_LOG:-$data/browser.log}"
export MONO_REGISTRY_PATH="${MONO_REGISTRY_PATH:-$data/registry}"
export WORD_PRINT_OUT="${WORD_PRINT_OUT:-$data/printed.rtf}"
# The printer stand-in (stubs/printer), for the programs that print.
export LD_LIBRARY_PATH="$stubs/printer/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
# The templates write dates as dd/MM/yyyy and read day/month/year text.
export LANG=en_GB.UTF-8
unset LC_ALL

tool="$stubs/VisionDb/bin/Debug/VisionDb.exe"
if [ ! -f "$tool" ]; then
    dotnet build "$stubs/VisionDb/VisionDb.vbproj" -nologo -v q >&2
fi
if [ ! -f "$VISION_DB" ]; then
    mkdir -p "$(dirname "$VISION_DB")"
    mono "$tool" "$VISION_DB" "$stubs/vision-db.sql"
fi
if ! mono "$tool" --register-browser "\"$stubs/browser.sh\" \"%1\""; then
    echo "start.sh: warning: could not register stubs/browser.sh as the browser; links will not open" >&2
fi

exec mono "$exe" "$@"
