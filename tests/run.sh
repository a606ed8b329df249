#!/usr/bin/env bash
# Installs what the wizard and its tests need, builds both and runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
packages="mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-xml-linq4.0-cil xvfb xauth"
if ! dpkg -s $packages >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi
dotnet build tests/MessageBoxWizard.Tests.vbproj
nuget=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a mono "$nuget/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/MessageBoxWizard.Tests.dll -parallel none
