#!/bin/sh
# Stand-in for the web browser: prints the address it was asked to open.
echo "Web browser: open http://${0##*/}"
