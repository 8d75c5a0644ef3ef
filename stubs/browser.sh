#!/usr/bin/env bash
# Stand-in for the web browser that the system registers (HKEY_CLASSES_ROOT\http\shell\open\command
# in the Mono registry; stubs/start.sh registers this script there). It opens nothing: it appends
# each address it is given, one a line, to the file named by the setting BROWSER_LOG.
set -eu
if [ -z "${BROWSER_LOG:-}" ]; then
    echo "browser.sh: the setting BROWSER_LOG is not set" >&2
    exit 2
fi
for address in "$@"; do
    printf '%s\n' "$address" >> "$BROWSER_LOG"
done
