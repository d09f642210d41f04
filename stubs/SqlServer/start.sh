#!/usr/bin/env bash
# Starts the SQL Server stand-in (no SQL Server: TDS on 127.0.0.1 in front of SQLite) in the background.
# Usage: stubs/SqlServer/start.sh [PORT] [DATA_FOLDER] [--init CATALOG=SCRIPT.sql ...]   (defaults: 1433, stubs/SqlServer/data)
# Builds it when needed, waits until it listens, writes its process id to DATA_FOLDER/server.pid and prints it.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:-1433}"
data="${2:-$here/data}"
mkdir -p "$data"
dll="$here/bin/Debug/SqlServer.dll"
if [ ! -f "$dll" ] || [ -n "$(find "$here" -maxdepth 1 \( -name '*.cs' -o -name '*.csproj' \) -newer "$dll")" ]; then
  dotnet build "$here/SqlServer.csproj" -nologo -v:q -m:2 >&2
fi
if (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then
  echo "port $port is already taken" >&2; exit 1
fi
nohup dotnet "$dll" --port "$port" --data "$data" "${@:3}" >"$data/server.log" 2>&1 &
pid=$!
echo "$pid" >"$data/server.pid"
for _ in $(seq 1 100); do
  if (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then echo "$pid"; exit 0; fi
  kill -0 "$pid" 2>/dev/null || { cat "$data/server.log" >&2; exit 1; }
  sleep 0.2
done
echo "the stand-in did not listen on port $port" >&2; exit 1
