#!/usr/bin/env bash
# テストのビルドと実行（先に ". stubs/hosts.sh" でホストを起動しておく）
# 最後に xunit の集計を "N passed, N failed" の一行で出す。
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build tests/MT2181.Tests/MT2181.Tests.vbproj -c Release -nologo -v q
out=tests/MT2181.Tests/bin/Release/net48
log=$(mktemp)
rc=0
(cd "$out" && mono xunit.console.exe MT2181.Tests.dll -noappdomain -parallel none) 2>&1 | tee "$log" || rc=$?
sum=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$log" | tail -1)
read -r total errors failed skipped <<<"$(grep -o '[0-9]\+' <<<"$sum" | tr '\n' ' ')"
echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed"
rm -f "$log"
exit "$rc"
