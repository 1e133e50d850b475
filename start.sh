#!/usr/bin/env bash
# Starts the program under Mono, with Xvfb when there is no display; builds it first if needed.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
exe="$here/src/Bradaza2008/bin/Debug/net48/Bradaza2008.exe"
[ -f "$exe" ] || dotnet build "$here/Bradaza.slnx" -v q -nologo >&2
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  exec mono "$exe" "$@"
fi
exec xvfb-run -a mono "$exe" "$@"
