#!/bin/sh
# Stand-in for the LB folder's script of this name, whose servers this machine lacks: it only notes its start.
echo "$(basename "$0")" >> "$(dirname "$0")/launch.log"
