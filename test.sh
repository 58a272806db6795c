#!/usr/bin/env bash
# Builds every part and runs every test under Mono in a virtual X display.
set -e
cd "$(dirname "$0")"
dotnet build all.slnx
export XDG_DATA_HOME="$(mktemp -d)"
# Mono's trust store, in a scratch folder, takes the stand-in server's certificate.
export XDG_CONFIG_HOME="$(mktemp -d)"
cert-sync --quiet --user stubs/ContentServer/content-server.pem
status=0
for tests in */tests/bin/Debug/net48/*.Tests.dll; do
  xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe "$tests" -parallel none || status=1
done
exit $status
