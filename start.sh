#!/usr/bin/env bash
# Starts one program (001, 002 or 003) under Mono, with the stand-in web server of stubs/ in front
# of the addresses it reads (002, which reads none, in a data folder of its own): ./start.sh 001
set -e
cd "$(dirname "$0")"
dotnet build all.slnx >/dev/null
root="$PWD"
case "$1" in
  001) exe=001_QualeRex/src/bin/Debug/net48/QualeRex.exe; content=stubs/ContentServer/content ;;
  002) mkdir -p 002_EvdetorXMusicPlayer/data && cd 002_EvdetorXMusicPlayer/data
       exec mono "$root/002_EvdetorXMusicPlayer/src/bin/Debug/net48/EvdetorXMusicPlayer.exe" ;;
  003) exe=003_RadioPlayerv2/src/bin/Debug/net48/RadioPlayerv2.exe; content=stubs/ContentServer/stations ;;
  *) echo "usage: ./start.sh 001|002|003"; exit 2 ;;
esac
# Mono's trust store, in a scratch folder, takes the stand-in server's certificate.
export XDG_CONFIG_HOME="$(mktemp -d)"
cert-sync --quiet --user stubs/ContentServer/content-server.pem
mono stubs/ContentServer/bin/Debug/net48/ContentServer.exe "$content" 8080 &
server=$!
trap 'kill $server' EXIT
http_proxy=127.0.0.1:8080 mono "$root/$exe"
