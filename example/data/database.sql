-- Rows of the example's stand-in database, facility 1.
insert into dt_flow (facility_id, sys_loc_code, measurement_start_date, power_coefficient_a, power_coefficient_b, y_intercept_c) values
    (1, 'CREEK-1', '2025-01-01', 2.5, 1.8, 0.2),
    (1, 'CREEK-1', '2026-01-01', 3, 2, 1),
    (1, 'CREEK-2', '2026-01-01', 2, 0.5, null);

insert into rt_sample_type (sample_type_code, needs_parent_sample) values
    ('N', 'N'),
    ('FD', 'Y');

insert into rt_unit_conversion_factor (unit_from, unit_to, conversion_factor) values
    ('ft/s', 'm/s', 0.3048),
    ('ft3/s', 'm3/s', 0.0283168);
