// Stand-in for the IP-info web service that IP Info asks (http://ip-api.com/csv/<address>), which
// this machine cannot reach. It answers GET /csv/<query>, also in the proxy form
// GET http://ip-api.com/csv/<query>, with one CSV record computed from the query with geoip-lite,
// in the service's field order. Listens on 127.0.0.1, port PORT (default 8099).
const http = require('http');
const net = require('net');
const geoip = require('geoip-lite');

const countries = new Intl.DisplayNames(['en'], { type: 'region' });

const text = (value) => '"' + String(value ?? '').replace(/"/g, '""') + '"';

function isPrivate(ip) {
  const [a, b] = ip.split('.').map(Number);
  return net.isIPv4(ip) && (a === 10 || (a === 172 && b >= 16 && b <= 31) || (a === 192 && b === 168));
}

// status,country,countryCode,region,regionName,city,zip,lat,lon,timezone,isp,org,as,query
function record(query) {
  if (!net.isIP(query)) return [text('fail'), text('invalid query'), text(query)].join(',');
  if (isPrivate(query)) return [text('fail'), text('private range'), text(query)].join(',');
  const geo = geoip.lookup(query);
  if (!geo) return [text('fail'), text('reserved range'), text(query)].join(',');
  return [text('success'), text(countries.of(geo.country)), text(geo.country), text(geo.region), text(''),
    text(geo.city), text(''), geo.ll[0], geo.ll[1], text(geo.timezone), text(''), text(''), text(''), text(query)].join(',');
}

const server = http.createServer((req, res) => {
  const path = new URL(req.url, 'http://localhost').pathname;
  if (req.method !== 'GET' || !path.startsWith('/csv/')) {
    res.writeHead(404).end();
    return;
  }
  const query = decodeURIComponent(path.slice('/csv/'.length)) || req.socket.remoteAddress.replace(/^::ffff:/, '');
  res.writeHead(200, { 'Content-Type': 'text/plain; charset=utf-8' }).end(record(query));
});

server.listen(Number(process.env.PORT) || 8099, '127.0.0.1');
