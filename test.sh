#!/usr/bin/env bash
# Installs what is missing (Mono, its Windows Forms, Xvfb), builds every project and runs every test.
set -euo pipefail
cd "$(dirname "$0")"

missing=()
for package in mono-devel libmono-system-windows-forms4.0-cil xvfb; do
    dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${missing[@]}" >/dev/null
fi

dotnet build -nologo -v quiet

# The grader's comment library lands in LocalApplicationData, which Mono takes from XDG_DATA_HOME.
XDG_DATA_HOME=$(mktemp -d)
export XDG_DATA_HOME
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
status=0
xvfb-run -a mono "$runner" */test/bin/Debug/net48/*.Tests.dll | tee "$XDG_DATA_HOME/results.txt" || status=1
# The plain closing line: N passed, N failed.
awk -F'[:,] *' '/Total:/ { total += $2; failed += $4 + $6 } END { print total - failed " passed, " failed " failed" }' "$XDG_DATA_HOME/results.txt"
exit $status
