#!/usr/bin/env bash
# ビルドしてテストを実行する (mono の xunit.console、Xvfb の画面の上で)。最後に「N passed, N failed」を出す。
set -uo pipefail
cd "$(dirname "$0")"
dotnet build Tera計算.slnx -v q -nologo || exit 1
pkgs=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$pkgs/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
out=$(mktemp)
timeout 3000 xvfb-run -a -s "-screen 0 1600x1200x24" mono "$runner" tests/bin/Debug/Tests.dll -parallel none -noshadow 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
sum=$(grep -E "^\s*Tests\s+Total:" "$out" | tail -1)
total=$(echo "$sum" | sed -E 's/.*Total: ([0-9]+).*/\1/')
errors=$(echo "$sum" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
failed=$(echo "$sum" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
skipped=$(echo "$sum" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
if [ -z "$sum" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed"
[ "$rc" = 0 ] && [ $((errors + failed)) = 0 ]
