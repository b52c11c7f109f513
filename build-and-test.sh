#!/usr/bin/env bash
# Builds the add-in, the Outlook host stand-in and the tests, then runs the tests under Mono.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build tests/WebMail2Contact.Tests.vbproj -nologo -v q || exit 1
export MONO_IOMAP=all
results=tests/bin/Debug/net48/results.xml
# The tests run with a HOME of their own: Mono keeps HKEY_CURRENT_USER, where the add-in's settings
# live, in $HOME/.mono/registry, so the user's own settings stay untouched.
packages="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
HOME=$(mktemp -d) xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  tests/bin/Debug/net48/WebMail2Contact.Tests.dll -noshadow -parallel none -xml "$results"
status=$?
[ -f "$results" ] && python3 -c "import sys,xml.etree.ElementTree as E; a=E.parse(sys.argv[1]).getroot().find('assembly'); print(f\"{int(a.get('passed'))} passed, {int(a.get('failed'))+int(a.get('errors',0))} failed\")" "$results"
exit $status
