#!/usr/bin/env bash
# Stand-in for the truck scale (a device): a pseudo-terminal pair made by socat. The program opens
# $BALANCA_DIR/porta as its serial port; the other end gets the weight as the scale sends it, an
# 18-character frame (the weight in kilograms in 11 zero-padded characters with three decimals after a
# dot, then " kg  \r\n"),
# again and again until stopped. It also builds ptyserial.so, which the program needs in LD_PRELOAD
# to open a pseudo-terminal under Mono.
#   balanca.sh iniciar PESO   start (prints the port's path)
#   balanca.sh peso PESO      send another weight
#   balanca.sh parar          stop
set -e
DIR=${BALANCA_DIR:-/tmp/balanca}
mkdir -p "$DIR"
case "$1" in
  iniciar)
    "$0" parar
    [ -f "$DIR/ptyserial.so" ] || gcc -shared -fPIC -o "$DIR/ptyserial.so" "$(dirname "$0")/ptyserial.c" -ldl
    echo "${2:-0}" > "$DIR/peso"
    socat pty,raw,echo=0,link="$DIR/porta" pty,raw,echo=0,link="$DIR/escala" </dev/null >/dev/null 2>&1 & echo $! > "$DIR/socat.pid"
    while [ ! -e "$DIR/escala" ]; do sleep 0.1; done
    ( while kill -0 "$(cat "$DIR/socat.pid")" 2>/dev/null; do
        LC_ALL=C printf '%011.3f kg  \r\n' "$(cat "$DIR/peso")" > "$DIR/escala"; sleep 0.5
      done ) >/dev/null 2>&1 & echo $! > "$DIR/envio.pid"
    echo "$DIR/porta" ;;
  peso) echo "$2" > "$DIR/peso" ;;
  parar)
    for p in envio socat; do [ -f "$DIR/$p.pid" ] && kill "$(cat "$DIR/$p.pid")" 2>/dev/null; rm -f "$DIR/$p.pid"; done
    true ;;
  *) echo "uso: $0 iniciar PESO | peso PESO | parar" >&2; exit 2 ;;
esac
