#!/usr/bin/env bash
# InClip: 足りないパッケージを入れ、ビルドし、テストを Mono と Xvfb で実行する
set -e
cd "$(dirname "$0")"
need=""
for p in mono-complete libgdiplus xvfb wkhtmltopdf poppler-utils fonts-wqy-zenhei; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build tests/Tests.vbproj -nologo -v q
out=tests/bin/Debug/net48
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
rm -rf "$out/runner"
cp -r "$packages/xunit.runner.console/2.9.3/tools/net48" "$out/runner"
# 実行ファイル名を変え、アプリの同名プロセス終了がこのテスト実行だけに効くようにする
mv "$out/runner/xunit.console.exe" "$out/runner/InClipTests.exe"
mv "$out/runner/xunit.console.exe.config" "$out/runner/InClipTests.exe.config"
cd "$out"
. ../../../../stubs/environment.sh
rm -f results.xml
timeout 900 xvfb-run -a mono runner/InClipTests.exe Tests.dll -noshadow -parallel none -notrait Run=Child -xml results.xml || true
[ -f results.xml ] || { echo "0 passed, tests did not finish"; exit 1; }
passed=$(grep -o 'passed="[0-9]*"' results.xml | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' results.xml | head -1 | tr -dc 0-9)
echo "$passed passed, $failed failed"
[ "$failed" = 0 ] && [ "$passed" != 0 ]
