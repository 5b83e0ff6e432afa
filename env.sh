# Shared by test.sh and start.sh: installs what the run needs, starts and stops the services.
export MONO_IOMAP=all
XUNIT="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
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
        local fd_file
        fd_file=$(mktemp)
        Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$fd_file" >/dev/null 2>&1 &
        XVFB_PID=$!
        while [ ! -s "$fd_file" ]; do sleep 0.2; done
        export DISPLAY=":$(cat "$fd_file")"
        rm -f "$fd_file"
    fi
    if [ -x stubs/sqlserver/start.sh ]; then stubs/sqlserver/start.sh ${SAMPLE:-}; fi
}

stop_services() {
    if [ -x stubs/sqlserver/stop.sh ]; then stubs/sqlserver/stop.sh --all || true; fi
    if [ -n "${XVFB_PID:-}" ]; then kill "$XVFB_PID" 2>/dev/null || true; fi
}
