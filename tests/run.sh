#!/usr/bin/env bash
# Installs what the wizard and its tests need, builds both and runs the tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -d /usr/lib/mono/4.5/Facades ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-runtime mono-devel libmono-system-windows-forms4.0-cil \
    libmono-system-xml-linq4.0-cil xvfb xauth
fi
dotnet build tests/MessageBoxWizard.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/MessageBoxWizard.Tests.dll -parallel none
