#!/usr/bin/env bash
# Stand-in for the ThermiDAQ unit (a device; not rebuilt): makes a pseudo-terminal at the
# port path given and prints each command that arrives, with the step that current source
# A (ch 1-8) and B (ch 9-16) has reached from 0. Anything else is printed as it came.
port=${1:?usage: stubs/unit.sh PORT}
a=0 b=0
socat -u pty,raw,echo=0,cr,link="$port" - | while IFS= read -r command; do
    case $command in
        '!A+') a=$((a + 1)) ;;
        '!A-') a=$((a - 1)) ;;
        '!B+') b=$((b + 1)) ;;
        '!B-') b=$((b - 1)) ;;
        *) echo "$command"; continue ;;
    esac
    echo "$command A=$a B=$b"
done
