#!/usr/bin/env bash
# Plays the main program's part: lays out run/ as PriroLio.exe leaves its folder before it hands over,
# serves the update from the update server stand-in, points the updater's setting at it and starts
# AlmeRio.exe there under Mono. With the argument "fail" nothing is served, and the download fails.
set -eu
root=$(cd "$(dirname "$0")/.." && pwd)
run=$root/run
rm -rf "$run"
mkdir -p "$run/CTBackup" "$run/server/files"
cp "$root"/src/bin/Debug/net48/* "$run"
cp "$root/stubs/PriroLio/bin/Debug/net48/PriroLio.exe" "$run/PriroLio.exe"
cp "$run/PriroLio.exe" "$run/CTBackup/PriroLio.exe"
[ "${1:-}" = fail ] || cp "$run/PriroLio.exe" "$run/server/files/setup.exe"
printf G > "$run/UpdateControl.txt"
printf 'V2.0 release notes|Faster start|New strategy charts|Fixes in the order list' > "$run/PriroLioVersion.txt"

port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
sed -i "s|value=\"[^\"]*\"|value=\"http://127.0.0.1:$port/files/setup.exe\"|" "$run/AlmeRio.exe.config"
"$root/stubs/update-server.sh" "$run/server" "$port" > "$run/server.log" 2>&1 &
server=$!
trap 'kill $server' EXIT
until (exec 3<> "/dev/tcp/127.0.0.1/$port") 2> /dev/null; do sleep 0.1; done

cd "$run"
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
MONO_IOMAP=all "${display[@]}" mono AlmeRio.exe
