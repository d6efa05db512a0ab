#!/usr/bin/env bash
# Runs a command beside the content server stand-in: builds the stand-in program into the
# server tree, then, in a private mount namespace whose /etc/hosts is stubs/hosts (the machine's
# own file is never edited), serves stubs/server on 127.0.0.1:80 while the command runs.
# usage: bash stubs/serve.sh COMMAND [ARGS...]
set -eu
stubs=$(cd "$(dirname "$0")" && pwd)
dotnet build -nologo -v q "$stubs/setup/Setup.vbproj" -o "$stubs/setup/bin" >/dev/null
mkdir -p "$stubs/server/mstore/repo/packages"
cp "$stubs/setup/bin/Setup.exe" "$stubs/server/mstore/update/lastversion.exe"
cp "$stubs/setup/bin/Setup.exe" "$stubs/server/mstore/repo/packages/hello.exe"
cp "$stubs/setup/bin/Setup.exe" "$stubs/server/mstore/repo/packages/world.exe"
# A large file, so that a download can be cancelled before it ends (sparse: no disk is used).
truncate -s 4G "$stubs/server/mstore/apps/r2.txt"
export STUBS="$stubs"
exec unshare -m bash -c '
  mount --bind "$STUBS/hosts" /etc/hosts
  python3 -m http.server 80 --bind 127.0.0.1 --directory "$STUBS/server" >/dev/null 2>&1 &
  server=$!
  trap "kill $server" EXIT
  for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/80) 2>/dev/null && break; sleep 0.1; done
  "$@"' serve "$@"
