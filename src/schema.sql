CREATE TABLE IF NOT EXISTS site_locations (
    id serial PRIMARY KEY,
    site_location varchar(100) NOT NULL,
    in_transit_key varchar(100) NOT NULL,
    poll_frequency integer NOT NULL,
    maintenance_start integer NOT NULL,
    maintenance_finish integer NOT NULL,
    allowed_ip_ranges text NOT NULL
);

INSERT INTO site_locations (site_location, in_transit_key, poll_frequency, maintenance_start, maintenance_finish, allowed_ip_ranges)
SELECT 'Head Office', 'MUfj2mqgyFzWrcq82WH/KJ75yFr8+A6Ryog0cJX2MCw=', 15, 21, 22, ''
WHERE NOT EXISTS (SELECT 1 FROM site_locations);
