#!/usr/bin/env bash
# Builds the page and the tests, serves two copies of the site on free loopback ports (the second with
# nobody signed in) with the host's clock started at a fixed time, runs the tests under mono and stops
# what it started. Exits non-zero when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/App.vbproj -nologo -v:q
dotnet build tests/Tests.vbproj -nologo -v:q
work=$(mktemp -d)
pids=()  # each site's start.sh leads a process group of its own, so that all of it can be stopped
trap 'for pid in "${pids[@]}"; do kill -- -$pid 2>/dev/null; done; wait; rm -rf "$work"' EXIT
listening() { (echo > /dev/tcp/127.0.0.1/$1) 2>/dev/null; }
port=18080
serve() {  # $1 = name of the site copy, $2 = user signed in by the stand-in
  mkdir -p "$work/$1" && cp -r src/bin src/App_Data src/web.config "$work/$1"
  sed -i "s|key=\"SignedInUserID\" value=\"[^\"]*\"|key=\"SignedInUserID\" value=\"$2\"|" "$work/$1/web.config"
  while listening $port || listening $((port + 1)); do port=$((port + 2)); done
  PORT=$port SITE="$work/$1" HOST_TIME="@2026-11-10 12:00:00" setsid ./start.sh > "$work/$1.log" 2>&1 &
  pids+=($!)
  for _ in $(seq 60); do listening $port && listening $((port + 1)) && break; sleep 1; done
  url="http://127.0.0.1:$port"
  port=$((port + 2))
}
serve site admin && export APP_URL=$url
serve nouser "" && export APP_URL_NO_USER=$url
export APP_DATA_FILE="$work/site/App_Data/discovery.xml" APP_SHIPPED_DATA="$PWD/src/App_Data/discovery.xml"
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Tests.dll
