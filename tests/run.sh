#!/bin/bash
# Installs what the build and the tests need (Debian packages, a PDF printer, the NuGet restore),
# builds the program and its tests, and runs the tests under Mono, on an Xvfb display where there
# is none. Run it as root, from anywhere.
set -euo pipefail
cd "$(dirname "$0")/.."
packages="mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil xvfb xauth poppler-utils"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $packages
fi
sh stubs/cups-pdf-printer.sh
dotnet build tests -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
LANG=en_US.UTF-8 MONO_IOMAP=all "${display[@]}" mono "$runner" tests/bin/Debug/net48/FranchiseOpportunityCalculator.Tests.dll -parallel none
