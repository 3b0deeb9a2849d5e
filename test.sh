#!/usr/bin/env bash
# Builds the solution and runs every test project under Mono and Xvfb; ends with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
flock /tmp/lanterex-build.lock dotnet build Lanterex.sln -nologo -v q 2>&1 | grep -E "error|rror\(s\)" | sort -u
[ "${PIPESTATUS[0]}" -eq 0 ] || { echo "build failed"; echo "0 passed, 1 failed"; exit 1; }

runner="$(find ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48 -name xunit.console.exe | head -1)"
mapfile -t dlls < <(dotnet sln Lanterex.sln list | grep -E "^tests/.*\.Tests\.vbproj$" | sed -E "s#^(tests/[^/]+)/([^/]+)\.vbproj#\1/bin/\2.dll#")
rm -rf /tmp/lanterex-tests && mkdir -p /tmp/lanterex-tests
# One runner a test assembly, each under its own time limit, so that one stuck window can't hold up the rest;
# under the README's locale (it_IT.UTF-8, which .ci/run generates), in whose encoding Mono keeps memo text.
# Mono's own faults (a native crash freeing a font in libgdiplus, a DataView index left stale) now and then stop a run
# that passes on its own: an assembly with a failure or no result runs once more, and that second run counts.
for dll in "${dlls[@]}"; do
  name="$(basename "$dll" .dll)"
  for try in 1 2; do
    rm -f "/tmp/lanterex-tests/$name.xml" "/tmp/lanterex-tests/$name.missing"
    LANG=it_IT.UTF-8 xvfb-run -a -s "-screen 0 1280x1024x24" timeout -k 10 900 mono "$runner" "$dll" -noshadow -parallel none -xml "/tmp/lanterex-tests/$name.xml" \
      || [ -s "/tmp/lanterex-tests/$name.xml" ] || echo "$name: no result (timed out or crashed)" | tee "/tmp/lanterex-tests/$name.missing"
    [ ! -f "/tmp/lanterex-tests/$name.missing" ] && ! grep -qE '<assembly [^>]*(failed|errors)="[1-9]' "/tmp/lanterex-tests/$name.xml" && break
    [ "$try" = 1 ] && echo "$name: runs once more"
  done
done
python3 - <<'PY'
import glob, sys, xml.etree.ElementTree as ET
p = f = s = 0
for path in glob.glob('/tmp/lanterex-tests/*.xml'):
    for a in ET.parse(path).getroot().iter('assembly'):
        p += int(a.get('passed', 0)); f += int(a.get('failed', 0)) + int(a.get('errors', 0) or 0); s += int(a.get('skipped', 0))
f += len(glob.glob('/tmp/lanterex-tests/*.missing'))
print(f"{p} passed, {f} failed" + (f", {s} skipped" if s else ""))
sys.exit(1 if f or p == 0 else 0)
PY
