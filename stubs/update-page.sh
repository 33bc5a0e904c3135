#!/bin/sh
# Stand-in for the web browser showing the vendor's update page, which the Update button opens
# with Process.Start. Mono runs an address that it cannot hand to a browser as a path under the
# working folder, so the start command places this script at
# http:/www.heli-vendor.example/updates/3g_update/3g_update.html there. There is no browser or
# page here: it prints the address it was opened at, worked out from its own path.
echo "Update page: $(echo "$0" | sed 's|.*http:/*|http://|')"
