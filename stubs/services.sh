# Sourced by start.sh and tests/run: builds the stand-ins of stubs/, starts them in the background on
# 127.0.0.1 and stops them by their process ids when the sourcing script exits.
stubs="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
dotnet build "$stubs/DravadexService" -c Release
dotnet build "$stubs/Rar" -c Release
chmod +x "$stubs/Rar/bin/Release/net48/rar.exe"
export PATH="$stubs/Rar/bin/Release/net48:$PATH"
dotnet "$stubs/DravadexService/bin/Release/net10.0/DravadexService.dll" &
pids=$!
# npx runs http-server as its grandchild: start it in a session of its own and stop that whole group
setsid npx --yes http-server@14.1.1 "$stubs/files" -a 127.0.0.1 -p 8081 --username updater --password secret &
pids="$pids -$!"
trap 'kill -- $pids' EXIT
wait_for_port() {
    for i in $(seq 300); do
        (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0
        sleep 0.2
    done
    echo "nothing answers on 127.0.0.1:$1" >&2
    return 1
}
wait_for_port 8080
wait_for_port 8081
