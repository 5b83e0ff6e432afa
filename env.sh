# Shared by test.sh and start.sh: installs what the run needs, starts and stops the services.
export MONO_IOMAP=all
XUNIT="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
mkdir -p .run

install_needs() {
    local need=""
    command -v mono >/dev/null || need="$need mono-complete"
    command -v Xvfb >/dev/null || need="$need xvfb"
    command -v pg_ctlcluster >/dev/null || need="$need postgresql"
    if [ -n "$need" ]; then
        apt-get update -q
        DEBIAN_FRONTEND=noninteractive apt-get install -y -q $need
    fi
}

start_services() {
    if [ -z "${DISPLAY:-}" ] || [ "${1:-}" = "--own-display" ]; then
        Xvfb :47 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
        echo $! > .run/xvfb.pid
        export DISPLAY=:47
        sleep 1
    fi
    if [ -x stubs/sqlserver/start.sh ]; then stubs/sqlserver/start.sh ${SAMPLE:-}; fi
}

stop_services() {
    if [ -x stubs/sqlserver/stop.sh ]; then stubs/sqlserver/stop.sh || true; fi
    if [ -f .run/xvfb.pid ]; then kill "$(cat .run/xvfb.pid)" 2>/dev/null || true; rm -f .run/xvfb.pid; fi
}
