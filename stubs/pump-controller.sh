#!/usr/bin/env bash
# Stand-in for the pump controller, a device that is not rebuilt here. With socat it links a
# pseudo-terminal as COM<N> in FOLDER and writes the 52-character frame built from its arguments
# there about ten times a second, one write a frame, until it is stopped:
#   "A", the 7 raw channel values and the raw counter as 5 digits each, the 10 lamp digits, "B".
# usage: pump-controller.sh FOLDER N RAW1 RAW2 RAW3 RAW4 RAW5 RAW6 RAW7 COUNTER LAMPS
#   (LAMPS: 10 digits 0/1, lamp 1 first, such as 1010000001)
set -e
folder=$1 port=$2
shift 2
frame=A$(printf '%05d' "${@:1:8}")$9B
exec socat -u SYSTEM:"while printf %s $frame; do sleep 0.1; done" PTY,link="$folder/COM$port",raw,echo=0
