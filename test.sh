#!/usr/bin/env bash
# Builds both programs with their test projects and runs all tests under Mono. Windows Forms needs a
# display: run it as `xvfb-run -a bash test.sh` where there is none.
set -euo pipefail
cd "$(dirname "$0")"
parts="001_AccessSPPart2 002_AccessSPPart2"
for part in $parts; do
    dotnet build "$part/tests" -nologo -v q
done
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# Both test assemblies share one name, so each runs on its own.
(
    status=0
    for part in $parts; do
        mono "$runner" "$part/tests/bin/Debug/net48/AccessSPPart2.Tests.dll" -parallel none || status=1
    done
    exit $status
) | awk '{ print }
    / Total: / { gsub(",", ""); for (i = 1; i < NF; i++) { if ($i == "Total:") t += $(i + 1); if ($i == "Failed:") f += $(i + 1); if ($i == "Skipped:") s += $(i + 1) } }
    END { printf "tests: %d passed, %d failed, %d skipped\n", t - f - s, f, s }'
