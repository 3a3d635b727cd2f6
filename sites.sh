#!/usr/bin/env bash
# Builds both sites and serves them with Mono's FastCGI server behind nginx, on 127.0.0.1 only.
#   ./sites.sh start   build, start both sites and print their URLs
#   ./sites.sh stop    stop both sites
#   ./sites.sh test    build, start both sites, run both test projects, stop the sites
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
run=$top/.run
# site folder, nginx port, FastCGI port
sites=("001_TelerikSplitterExamplesVBNET 8081 9081" "002_TelerikSplitterExamplesCSharp 8082 9082")

build() {
    for site in "${sites[@]}"; do
        set -- $site
        dotnet build "$top/$1/src" -nologo -v quiet
    done
}

stop() {
    if [ -f "$run/nginx.pid" ]; then
        nginx -p "$run" -c "$run/nginx.conf" -s quit 2>/dev/null || true
    fi
    for pid in "$run"/*.fastcgi.pid; do
        [ -f "$pid" ] && { kill "$(cat "$pid")" 2>/dev/null || true; rm -f "$pid"; }
    done
    rm -f "$run/nginx.pid"
}

start() {
    stop
    mkdir -p "$run"
    {
        echo "pid $run/nginx.pid;"
        echo "error_log $run/nginx.log;"
        echo "events {}"
        echo "http {"
        echo "  access_log off;"
        for site in "${sites[@]}"; do
            set -- $site
            echo "  server {"
            echo "    listen 127.0.0.1:$2;"
            echo "    root $top/$1/src;"
            echo "    location / {"
            echo "      include /etc/nginx/fastcgi_params;"
            echo "      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;"
            echo "      fastcgi_param PATH_INFO \"\";"
            echo "      fastcgi_pass 127.0.0.1:$3;"
            echo "    }"
            echo "  }"
        done
        echo "}"
    } > "$run/nginx.conf"
    for site in "${sites[@]}"; do
        set -- $site
        nohup fastcgi-mono-server4 "/applications=/:$top/$1/src/" "/socket=tcp:127.0.0.1:$3" \
            > "$run/$1.log" 2>&1 &
        echo $! > "$run/$1.fastcgi.pid"
    done
    nginx -p "$run" -c "$run/nginx.conf" 2>/dev/null
    for site in "${sites[@]}"; do
        set -- $site
        # nginx answers 502 until the FastCGI server listens.
        for _ in $(seq 120); do
            code=$(curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$2/" || true)
            [ "$code" != 000 ] && [ "$code" != 502 ] && break
            sleep 1
        done
        echo "$1: http://127.0.0.1:$2/"
    done
}

case "${1:-}" in
    start) build; start ;;
    stop) stop ;;
    test)
        build
        start
        trap stop EXIT
        status=0
        dotnet test "$top/001_TelerikSplitterExamplesVBNET/tests" -nologo || status=1
        dotnet test "$top/002_TelerikSplitterExamplesCSharp/tests" -nologo || status=1
        exit $status
        ;;
    *) echo "usage: $0 start|stop|test" >&2; exit 2 ;;
esac
